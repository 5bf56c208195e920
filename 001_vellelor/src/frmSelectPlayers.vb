' Lets the user tick which players or pairs enter each event of the current tournament, then fills
' every enabled event up to 56 entries with randomly drawn System-controlled rows. Load fills one
' grid per enabled event (MS, WS, MD, WD, XD) from an active-entries view, and closes at once with
' a message if any grid has fewer than 56 rows. The Next button copies each grid's ticked entry
' IDs and country IDs into the shared Sel arrays from index 1, stops if any event has more than 56
' ticks, and otherwise starts the background worker. The worker tops up each array by random draw;
' on success the completion handler sets lCoutinueWizard to True and closes the form, the only
' place this form sets that flag True. The per-event Selected counters drive only the label, while
' the 56 limit is checked by recounting the checkbox cells.
Imports System.ComponentModel
Imports MyGeneration.dOOdads

Public Class frmSelectPlayers

#Region "Common Variable"
    ''' <summary>
    ''' Reset to False on Load and set True only when the worker finishes without error, so a caller
    ''' reading it after the form closes can tell a finished selection from Close, Delete, a
    ''' not-enough-players exit or a failed gather.
    ''' </summary>
    Public lCoutinueWizard As Boolean
    ''' <summary>
    ''' Progress window shown while the worker runs; a new one is created on each successful Next
    ''' click and closed by the completion handler.
    ''' </summary>
    Private frm As frmInProgress
    ''' <summary>
    ''' Collects the codes of events whose grids hold fewer than 56 rows, for example "MS XD ",
    ''' appended by the Load*Lists methods and turned into a message by the Load handler.
    ''' </summary>
    Private WarningMsg As String = ""

    ''' <summary>
    ''' Running tally of ticks per event, moved by the click handlers, set by Auto and zeroed by
    ''' Clear; it feeds only the label, and Next recounts the checkbox cells instead of reading
    ''' these.
    ''' </summary>
    Dim SelectedMS As Integer = 0
    Dim SelectedMD As Integer = 0
    Dim SelectedWS As Integer = 0
    Dim SelectedWD As Integer = 0
    Dim SelectedXD As Integer = 0

#End Region

#Region "General Form Function"
    '-- close this window
    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        ' Closes with lCoutinueWizard still False, so the caller sees the wizard as not continued.
        Me.Close()
    End Sub

    '-- delete this tournament
    Private Sub but_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Delete.Click
        ' On Yes the tournament row is removed and the form closes; on No nothing changes and the
        ' form stays open.
        If MsgBox("Are you sure you want to delete this tournament ?", MsgBoxStyle.YesNo, "Delete Tournament") = MsgBoxResult.Yes Then
            Dim tt As New Tournaments
            With tt
                .ConnectionString = dbConn
                ' Loads the row for the current tournament by its key; RowCount is 0 when no such
                ' row exists, and then no delete is attempted.
                .LoadByPrimaryKey(CurrentTournament.TournamentID)
                If .RowCount > 0 Then
                    ' dOOdads only marks the row in memory; Save writes the delete to the
                    ' database.
                    .MarkAsDeleted()
                    .Save()
                End If
            End With
            ' Runs after Save, so LoadCurrentTournament and the calendar refresh read data from
            ' which the tournament is already gone; lCoutinueWizard stays False on this exit.
            LoadCurrentTournament()
            frmMain.RefreshMainPanel_Calendar()
            Me.Close()
        End If
    End Sub

    '-  after finish to select player...start to gathering other group of players
    Private Sub but_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Next.Click

        ' The five events are handled in the fixed order MS, MD, WS, WD, XD; each later event is
        ' collected only when every earlier one passed its 56 check, and the worker starts only
        ' when all five pass.
        Dim i, iSelect, Count As Integer

        ' A gather is already running, and RunWorkerAsync throws when the worker is busy, so the
        ' click is ignored.
        If Worker.IsBusy Then Exit Sub

        '-- get Selected MS
        If CurrentTournament.MSEvents And ValidateSelectedMS() > 56 Then
            ' With MS over the limit nothing is collected for any event and the worker is not
            ' started. And does not short-circuit, so the count is taken even when MS is off; an
            ' unfilled grid then counts 0.
            MsgBox("You cannot select more that 56 Men Single players.", MsgBoxStyle.Information, "Select Players")
        Else

            ' Picks are stored from index 1, so after the loop the upper bound of SelMS equals the
            ' number of ticked rows, and ReDim Preserve to 0 drops picks left from an earlier Next
            ' click. Example: ticks on rows 2 and 5 give SelMS(1) and SelMS(2), upper bound 2.
            Count = 0
            ReDim Preserve SelMS(Count)
            For i = 0 To lst_MS.Rows.Count - 1
                ' Moving the current cell ends any pending edit, so a checkbox the user just
                ' clicked is committed before Value is read; a ticked cell converts to -1 and an
                ' unticked or empty one to 0.
                lst_MS.CurrentCell = lst_MS(4, i)
                iSelect = lst_MS.CurrentCell.Value

                If iSelect <> 0 Then
                    Count = Count + 1
                    ReDim Preserve SelMS(Count)
                    ReDim Preserve SelMSC(Count)
                    ' Column 0's Tag holds the row's entry ID and column 1's Tag its country ID,
                    ' both set when the grid was loaded; the two arrays stay index-aligned.
                    SelMS(Count) = CInt(lst_MS.Rows(i).Cells(0).Tag)
                    SelMSC(Count) = CInt(lst_MS.Rows(i).Cells(1).Tag)
                End If
            Next

            '-- get Selected MD
            If CurrentTournament.MDEvents And ValidateSelectedMD() > 56 Then
                MsgBox("You cannot select more that 56 Men Double players.", MsgBoxStyle.Information, "Select Players")
            Else

                ' Same collection for men's doubles, reading the checkbox in column 7 and storing
                ' the pair ID and the first partner's country ID.
                Count = 0
                ReDim Preserve SelMD(Count)
                For i = 0 To lst_MD.Rows.Count - 1
                    lst_MD.CurrentCell = lst_MD(7, i)
                    iSelect = lst_MD.CurrentCell.Value
                    If iSelect <> 0 Then
                        Count = Count + 1
                        ReDim Preserve SelMD(Count)
                        ReDim Preserve SelMDC(Count)
                        SelMD(Count) = CInt(lst_MD.Rows(i).Cells(0).Tag)
                        SelMDC(Count) = CInt(lst_MD.Rows(i).Cells(1).Tag)
                    End If
                Next

                '-- get Selected WS
                If CurrentTournament.WSEvents And ValidateSelectedWS() > 56 Then
                    MsgBox("You cannot select more that 56 Women Single players.", MsgBoxStyle.Information, "Select Players")
                Else

                    ' Women's singles use the same layout as men's singles, with the checkbox in
                    ' column 4.
                    Count = 0
                    ReDim Preserve SelWS(Count)
                    For i = 0 To lst_WS.Rows.Count - 1
                        lst_WS.CurrentCell = lst_WS(4, i)
                        iSelect = lst_WS.CurrentCell.Value

                        If iSelect <> 0 Then
                            Count = Count + 1
                            ReDim Preserve SelWS(Count)
                            ReDim Preserve SelWSC(Count)
                            SelWS(Count) = CInt(lst_WS.Rows(i).Cells(0).Tag)
                            SelWSC(Count) = CInt(lst_WS.Rows(i).Cells(1).Tag)
                        End If
                    Next

                    '-- get Selected WD
                    If CurrentTournament.WDEvents And ValidateSelectedWD() > 56 Then
                        MsgBox("You cannot select more that 56 women Double players.", MsgBoxStyle.Information, "Select Players")
                    Else

                        ' Women's doubles: checkbox in column 7; the Tags give the pair ID and the
                        ' first partner's country ID.
                        Count = 0
                        ReDim Preserve SelWD(Count)
                        For i = 0 To lst_WD.Rows.Count - 1
                            lst_WD.CurrentCell = lst_WD(7, i)
                            iSelect = lst_WD.CurrentCell.Value
                            If iSelect <> 0 Then
                                Count = Count + 1
                                ReDim Preserve SelWD(Count)
                                ReDim Preserve SelWDC(Count)
                                SelWD(Count) = CInt(lst_WD.Rows(i).Cells(0).Tag)
                                SelWDC(Count) = CInt(lst_WD.Rows(i).Cells(1).Tag)
                            End If
                        Next

                        '-- get Selected XD
                        If CurrentTournament.XDEvents And ValidateSelectedXD() > 56 Then
                            MsgBox("You cannot select more that 56 Mix players.", MsgBoxStyle.Information, "Select Players")
                        Else

                            ' Mixed doubles is the last event; only after its check passes is the
                            ' progress window shown and the gather started.
                            Count = 0
                            ReDim Preserve SelXD(Count)
                            For i = 0 To lst_XD.Rows.Count - 1
                                lst_XD.CurrentCell = lst_XD(7, i)
                                iSelect = lst_XD.CurrentCell.Value
                                If iSelect <> 0 Then
                                    Count = Count + 1
                                    ReDim Preserve SelXD(Count)
                                    ReDim Preserve SelXDC(Count)
                                    SelXD(Count) = CInt(lst_XD.Rows(i).Cells(0).Tag)
                                    SelXDC(Count) = CInt(lst_XD.Rows(i).Cells(1).Tag)
                                End If
                            Next

                            '---- show progress ------
                            frm = New frmInProgress
                            ' Show is modeless, so the UI thread stays free to receive the
                            ' worker's completion event, which closes this window.
                            frm.lbl_Description.Text = "Gathering Players....."
                            frm.Show()

                            ' DoWork runs on a thread-pool thread; this call returns at once and
                            ' the form stays open until RunWorkerCompleted closes it.
                            Worker.RunWorkerAsync()
                        End If
                    End If
                End If
            End If
        End If

        ' Runs on every path, whether a limit was exceeded or the worker was started, so the MS
        ' tab is shown after each Next click.
        TabControl_SelectPlayers.SelectedTab = TabItem_MS
    End Sub

    '-- after load this form
    Private Sub frmSelectPlayers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Cleared first so that any early close, including the not-enough-players exit below,
        ' reports the wizard as not continued.
        lCoutinueWizard = False

        ' Each enabled event shows its tab and fills its grid; a disabled event's tab is hidden
        ' and its grid is not filled, so the Next loops and the gather find nothing for it.
        If CurrentTournament.MSEvents <> 0 Then
            TabItem_MS.Visible = True
            LoadMSLists()
        Else
            TabItem_MS.Visible = False
        End If

        If CurrentTournament.WSEvents <> 0 Then
            TabItem_WS.Visible = True
            LoadWSLists()
        Else
            TabItem_WS.Visible = False
        End If

        If CurrentTournament.MDEvents <> 0 Then
            TabItem_MD.Visible = True
            LoadMDLists()
        Else
            TabItem_MD.Visible = False
        End If

        If CurrentTournament.WDEvents <> 0 Then
            TabItem_WD.Visible = True
            LoadWDLists()
        Else
            TabItem_WD.Visible = False
        End If

        If CurrentTournament.XDEvents <> 0 Then
            TabItem_XD.Visible = True
            LoadXDLists()
        Else
            TabItem_XD.Visible = False
        End If

        ' Each Load*Lists call appends its event code when its grid has fewer than 56 rows, so any
        ' non-empty text means at least one enabled event cannot reach a full field.
        If WarningMsg <> "" Then
            ' The message puts the tournament name with the first four characters of StartDate on
            ' the first line, the collected event codes on the next, and the closing sentence
            ' last.
            WarningMsg = CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4) & ControlChars.Lf & ControlChars.Cr & WarningMsg & ControlChars.Lf & ControlChars.Cr & "do not have enough player/pair!"
            MsgBox(WarningMsg, MsgBoxStyle.Information, "Select Player")
            ' Closing from Load ends this step with lCoutinueWizard still False, before the user
            ' can tick anything.
            Me.Close()
            Exit Sub
        End If

    End Sub

#End Region

#Region "Group of Players List Form"
    '-- Men Single
    Private Sub lst_MS_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_MS.CellContentClick
        ' Only clicks on the checkbox column of a data row count; header clicks arrive with
        ' RowIndex -1. EditedFormattedValue gives the state the click just produced, before it is
        ' committed to Value, so a tick adds one and an untick subtracts one.
        If e.ColumnIndex = 4 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_MS.Item(4, e.RowIndex).EditedFormattedValue) = False Then
                If lst_MS.Item(4, e.RowIndex).EditedFormattedValue = True Then
                    SelectedMS += 1
                Else
                    SelectedMS -= 1
                End If
                Updated_SelectedLabel("MS")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same tally step to the second click of a double-click, so the count follows each
    ''' toggle of the checkbox.
    ''' </summary>
    Private Sub lst_MS_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_MS.CellContentDoubleClick
        If e.ColumnIndex = 4 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_MS.Item(4, e.RowIndex).EditedFormattedValue) = False Then
                If lst_MS.Item(4, e.RowIndex).EditedFormattedValue = True Then
                    SelectedMS += 1
                Else
                    SelectedMS -= 1
                End If

                Updated_SelectedLabel("MS")
            End If
        End If
    End Sub

    Private Sub lst_MS_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_MS.RowsAdded
        ' Numbers row headers from 1 in insertion order; the load loops add one row at a time, so
        ' each new row gets its own number.
        lst_MS.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub

    '-- Women Single
    Private Sub lst_WS_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_WS.CellContentClick
        ' Same tally logic as men's singles, on the women's singles checkbox in column 4.
        If e.ColumnIndex = 4 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_WS.Item(4, e.RowIndex).EditedFormattedValue) = False Then
                If lst_WS.Item(4, e.RowIndex).EditedFormattedValue = True Then
                    SelectedWS += 1
                Else
                    SelectedWS -= 1
                End If

                Updated_SelectedLabel("WS")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-click counterpart for women's singles, keeping the tally in step with each toggle.
    ''' </summary>
    Private Sub lst_WS_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_WS.CellContentDoubleClick
        If e.ColumnIndex = 4 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_WS.Item(4, e.RowIndex).EditedFormattedValue) = False Then
                If lst_WS.Item(4, e.RowIndex).EditedFormattedValue = True Then
                    SelectedWS += 1
                Else
                    SelectedWS -= 1
                End If

                Updated_SelectedLabel("WS")
            End If
        End If
    End Sub

    Private Sub lst_WS_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_WS.RowsAdded
        lst_WS.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub

    '-- Men Double
    Private Sub lst_MD_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_MD.CellContentClick
        ' Doubles grids hold the checkbox in column 7, after the two partners' names, countries
        ' and flags and the Control column.
        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_MD.Item(7, e.RowIndex).EditedFormattedValue) = False Then
                If lst_MD.Item(7, e.RowIndex).EditedFormattedValue = True Then
                    SelectedMD += 1
                Else
                    SelectedMD -= 1
                End If

                Updated_SelectedLabel("MD")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-click counterpart for men's doubles, same column 7 check.
    ''' </summary>
    Private Sub lst_MD_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_MD.CellContentDoubleClick
        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_MD.Item(7, e.RowIndex).EditedFormattedValue) = False Then
                If lst_MD.Item(7, e.RowIndex).EditedFormattedValue = True Then
                    SelectedMD += 1
                Else
                    SelectedMD -= 1
                End If

                Updated_SelectedLabel("MD")
            End If
        End If
    End Sub

    Private Sub lst_MD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_MD.RowsAdded
        lst_MD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub

    '-- Women Double
    Private Sub lst_WD_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_WD.CellContentClick
        ' Women's doubles tally, checkbox column 7.
        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_WD.Item(7, e.RowIndex).EditedFormattedValue) = False Then
                If lst_WD.Item(7, e.RowIndex).EditedFormattedValue = True Then
                    SelectedWD += 1
                Else
                    SelectedWD -= 1
                End If

                Updated_SelectedLabel("WD")
            End If
        End If
    End Sub

    Private Sub lst_WD_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_WD.CellContentDoubleClick
        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_WD.Item(7, e.RowIndex).EditedFormattedValue) = False Then
                If lst_WD.Item(7, e.RowIndex).EditedFormattedValue = True Then
                    SelectedWD += 1
                Else
                    SelectedWD -= 1
                End If

                Updated_SelectedLabel("WD")
            End If
        End If
    End Sub

    Private Sub lst_WD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_WD.RowsAdded
        lst_WD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub

    '-- Mix Double
    Private Sub lst_XD_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_XD.CellContentClick
        ' Mixed doubles tally, checkbox column 7.
        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_XD.Item(7, e.RowIndex).EditedFormattedValue) = False Then
                If lst_XD.Item(7, e.RowIndex).EditedFormattedValue = True Then
                    SelectedXD += 1
                Else
                    SelectedXD -= 1
                End If

                Updated_SelectedLabel("XD")
            End If
        End If
    End Sub

    Private Sub lst_XD_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_XD.CellContentDoubleClick
        If e.ColumnIndex = 7 AndAlso e.RowIndex <> -1 Then
            If IsNothing(lst_XD.Item(7, e.RowIndex).EditedFormattedValue) = False Then
                If lst_XD.Item(7, e.RowIndex).EditedFormattedValue = True Then
                    SelectedXD += 1
                Else
                    SelectedXD -= 1
                End If

                Updated_SelectedLabel("XD")
            End If
        End If
    End Sub

    Private Sub lst_XD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_XD.RowsAdded
        lst_XD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub
#End Region

#Region "Load/Select/Validate Group of Players"

    ''' <summary>
    ''' Fills the men's singles grid with entries that are neither injured nor retired, ordered by
    ''' country and then player name, and notes MS in WarningMsg when fewer than 56 are found.
    ''' Columns: 0 player name (Tag entry ID), 1 country (Tag country ID), 2 flag icon, 3 Control, 4
    ''' select checkbox.
    ''' </summary>
    Private Sub LoadMSLists()
        Dim epm As New V_MS
        Dim Cat, i As Integer

        ' Clearing first makes row indices start at 0, which the Cat counter below relies on when
        ' addressing each new row.
        lst_MS.Rows.Clear()
        With epm
            .ConnectionString = dbConn
            .Query.AddOrderBy(V_MS.ColumnNames.CountryName, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_MS.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            ' Both conditions test for False and are joined with And, so a player who is injured
            ' or retired is left out of the grid.
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal
            .Where.Retire.Conjuction = WhereParameter.Conj.And
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal
            ' Load with "AND" runs one query combining the where parameters set above, with the
            ' two sort orders.
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' Rewind puts the cursor on the first record; the loop then walks records with
                ' MoveNext until EOF.
                .Rewind()
                Cat = 0
                Do While .EOF = False
                    With lst_MS
                        ' Rows.Add appends one empty row at index Cat, so the grid row and the
                        ' current record are filled in step.
                        .Rows.Add()

                        .Rows(Cat).Height = 21
                        .Rows(Cat).Cells(0).Value = epm.PlayerName
                        .Rows(Cat).Cells(0).Tag = epm.MSID

                        .Rows(Cat).Cells(1).Value = epm.CountryName
                        .Rows(Cat).Cells(1).Tag = epm.CountryID

                        .Rows(Cat).Cells(2).Value = GetSamllFlagIcon(epm.CountryName)
                        .Rows(Cat).Cells(3).Value = epm.Control

                        ' Rows whose Control is anything other than "System" are shown bold; only
                        ' System rows are eligible for Auto and for the worker's random top-up.
                        If epm.Control = "System" Then
                            .Rows(Cat).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Regular)
                        Else
                            .Rows(Cat).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                        End If

                    End With

                    epm.MoveNext()
                    Cat = Cat + 1

                Loop
                ' Clears the grid's default selection of its first row; this runs only when at
                ' least one record was loaded.
                lst_MS.Rows(0).Selected = False

            End If

            ' Every loaded record becomes a row here, so the query's RowCount equals the grid's
            ' row count; under 56 means a full field cannot be drawn.
            If .RowCount < 56 Then
                WarningMsg = WarningMsg & "MS "
            End If

        End With

    End Sub

    ''' <summary>
    ''' Same as LoadMSLists for women's singles, with the women's singles entry ID in column 0's
    ''' Tag.
    ''' </summary>
    Private Sub LoadWSLists()
        Dim epm As New V_WS
        Dim Cat, i As Integer

        lst_WS.Rows.Clear()
        With epm
            .ConnectionString = dbConn
            .Query.AddOrderBy(V_WS.ColumnNames.CountryName, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_WS.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal
            .Where.Retire.Conjuction = WhereParameter.Conj.And
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                Cat = 0
                Do While .EOF = False
                    With lst_WS
                        .Rows.Add()
                        .Rows(Cat).Height = 21
                        .Rows(Cat).Cells(0).Value = epm.PlayerName
                        .Rows(Cat).Cells(0).Tag = epm.WSID

                        .Rows(Cat).Cells(1).Value = epm.CountryName
                        .Rows(Cat).Cells(1).Tag = epm.CountryID

                        .Rows(Cat).Cells(2).Value = GetSamllFlagIcon(epm.CountryName)
                        .Rows(Cat).Cells(3).Value = epm.Control

                        If epm.Control = "System" Then
                            .Rows(Cat).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Regular)
                        Else
                            .Rows(Cat).Cells(3).Style.Font = New Font(Me.Font, FontStyle.Bold)
                        End If

                    End With

                    epm.MoveNext()
                    Cat = Cat + 1

                Loop
                lst_WS.Rows(0).Selected = False

            End If

            If .RowCount < 56 Then
                WarningMsg = WarningMsg & "WS "
            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills the men's doubles grid with pairs where neither partner is injured or retired and the
    ''' partnership has not ended. Columns: 0 first player (Tag pair ID), 1 its country (Tag country
    ''' ID), 2 flag, 3 partner, 4 partner's country (Tag country ID), 5 flag, 6 Control, 7 select
    ''' checkbox.
    ''' </summary>
    Private Sub LoadMDLists()
        Dim epm As New V_MD
        Dim Cat, i As Integer

        lst_MD.Rows.Clear()
        With epm
            .ConnectionString = dbConn
            .Query.AddOrderBy(V_MD.ColumnNames.CountryName, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_MD.ColumnNames.PlayerName, WhereParameter.Dir.ASC)
            .Where.Injure.Value = False
            .Where.Injure.Operator = WhereParameter.Operand.Equal
            .Where.Retire.Conjuction = WhereParameter.Conj.And
            .Where.Retire.Value = False
            .Where.Retire.Operator = WhereParameter.Operand.Equal
            ' The _1 fields are the second partner's; every condition must hold for the pair to
            ' load.
            .Where.Injure_1.Conjuction = WhereParameter.Conj.And
            .Where.Injure_1.Value = False
            .Where.Injure_1.Operator = WhereParameter.Operand.Equal
            .Where.Retire_1.Conjuction = WhereParameter.Conj.And
            .Where.Retire_1.Value = False
            .Where.Retire_1.Operator = WhereParameter.Operand.Equal
            ' EndParthner False keeps only partnerships that have not ended.
            .Where.EndParthner.Conjuction = WhereParameter.Conj.And
            .Where.EndParthner.Value = False
            .Where.EndParthner.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                ' Cat counts grid rows, not records, because some records may be skipped below.
                Cat = 0
                Do While .EOF = False

                    ' In a tournament whose name contains "Olympic", pairs with a non-zero
                    ' MixCountry are not shown; MoveNext still runs for them, so the loop moves
                    ' past them.
                    If InStr(CurrentTournament.TournamentName, "Olympic") <> 0 AndAlso .MixCountry <> 0 Then
                        'not load
                    Else

                        With lst_MD
                            .Rows.Add()
                            .Rows(Cat).Height = 21
                            .Rows(Cat).Cells(0).Value = epm.PlayerName
                            .Rows(Cat).Cells(0).Tag = epm.MDID

                            .Rows(Cat).Cells(1).Value = epm.CountryName
                            .Rows(Cat).Cells(1).Tag = epm.CountryID

                            .Rows(Cat).Cells(2).Value = GetSamllFlagIcon(epm.CountryName)
                            .Rows(Cat).Cells(3).Value = epm.PlayerName_1

                            .Rows(Cat).Cells(4).Value = epm.CountryName_1
                            .Rows(Cat).Cells(4).Tag = epm.CountryID_1

                            .Rows(Cat).Cells(5).Value = GetSamllFlagIcon(epm.CountryName_1)
                            .Rows(Cat).Cells(6).Value = epm.Control

                            If epm.Control = "System" Then
                                .Rows(Cat).Cells(6).Style.Font = New Font(Me.Font, FontStyle.Regular)
                            Else
                                .Rows(Cat).Cells(6).Style.Font = New Font(Me.Font, FontStyle.Bold)
                            End If

                        End With

                        ' Advanced only when a row was added, keeping Cat equal to the next grid
                        ' row index.
                        Cat = Cat + 1
                    End If

                    epm.MoveNext()

                Loop

                ' Clears the default selection of the first grid row.
                lst_MD.Rows(0).Selected = False

            End If

            ' Counts the rows loaded into the grid, so pairs left out by the Olympic rule are not counted.
            If lst_MD.Rows.Count < 56 Then
                WarningMsg = WarningMsg & "MD "
            End If

        End With

    End Sub

    ''' <summary>
    ''' Women's doubles version of LoadMDLists, using the 1 and 2 field names for the two partners
    ''' and ordering by the first partner's country and name.
    ''' </summary>
    Private Sub LoadWDLists()
        Dim epm As New V_WD
        Dim Cat, i As Integer

        lst_WD.Rows.Clear()
        With epm
            .ConnectionString = dbConn
            .Query.AddOrderBy(V_WD.ColumnNames.CountryName1, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_WD.ColumnNames.PlayerName1, WhereParameter.Dir.ASC)
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal
            .Where.Retire1.Conjuction = WhereParameter.Conj.And
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal
            .Where.Injure2.Conjuction = WhereParameter.Conj.And
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal
            .Where.Retire2.Conjuction = WhereParameter.Conj.And
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal
            .Where.EndParthner.Conjuction = WhereParameter.Conj.And
            .Where.EndParthner.Value = False
            .Where.EndParthner.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                Cat = 0
                Do While .EOF = False
                    ' Same Olympic rule as for men's doubles: such pairs are not added and Cat
                    ' does not move.
                    If InStr(CurrentTournament.TournamentName, "Olympic") <> 0 AndAlso .MixCountry <> 0 Then
                        'not load
                    Else

                        With lst_WD
                            .Rows.Add()
                            .Rows(Cat).Height = 21
                            .Rows(Cat).Cells(0).Value = epm.PlayerName1
                            .Rows(Cat).Cells(0).Tag = epm.WDID

                            .Rows(Cat).Cells(1).Value = epm.CountryName1
                            .Rows(Cat).Cells(1).Tag = epm.CountryID1

                            .Rows(Cat).Cells(2).Value = GetSamllFlagIcon(epm.CountryName1)
                            .Rows(Cat).Cells(3).Value = epm.PlayerName2

                            .Rows(Cat).Cells(4).Value = epm.CountryName2
                            .Rows(Cat).Cells(4).Tag = epm.CountryID2

                            .Rows(Cat).Cells(5).Value = GetSamllFlagIcon(epm.CountryName2)
                            .Rows(Cat).Cells(6).Value = epm.Control

                            If epm.Control = "System" Then
                                .Rows(Cat).Cells(6).Style.Font = New Font(Me.Font, FontStyle.Regular)
                            Else
                                .Rows(Cat).Cells(6).Style.Font = New Font(Me.Font, FontStyle.Bold)
                            End If

                        End With

                        Cat = Cat + 1
                    End If

                    epm.MoveNext()

                Loop

                lst_WD.Rows(0).Selected = False

            End If

            If lst_WD.Rows.Count < 56 Then
                WarningMsg = WarningMsg & "WD "
            End If

        End With

    End Sub

    ''' <summary>
    ''' Mixed doubles version of the doubles loader, with the same filters, column layout and
    ''' Olympic rule.
    ''' </summary>
    Private Sub LoadXDLists()
        Dim epm As New V_XD
        Dim Cat, i As Integer

        lst_XD.Rows.Clear()
        With epm
            .ConnectionString = dbConn
            .Query.AddOrderBy(V_XD.ColumnNames.CountryName1, WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_XD.ColumnNames.PlayerName1, WhereParameter.Dir.ASC)
            .Where.Injure1.Value = False
            .Where.Injure1.Operator = WhereParameter.Operand.Equal
            .Where.Retire1.Conjuction = WhereParameter.Conj.And
            .Where.Retire1.Value = False
            .Where.Retire1.Operator = WhereParameter.Operand.Equal
            .Where.Injure2.Conjuction = WhereParameter.Conj.And
            .Where.Injure2.Value = False
            .Where.Injure2.Operator = WhereParameter.Operand.Equal
            .Where.Retire2.Conjuction = WhereParameter.Conj.And
            .Where.Retire2.Value = False
            .Where.Retire2.Operator = WhereParameter.Operand.Equal
            .Where.EndParthner.Conjuction = WhereParameter.Conj.And
            .Where.EndParthner.Value = False
            .Where.EndParthner.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                Cat = 0
                Do While .EOF = False
                    If InStr(CurrentTournament.TournamentName, "Olympic") <> 0 AndAlso .MixCountry <> 0 Then
                        'not load
                    Else

                        With lst_XD
                            .Rows.Add()
                            .Rows(Cat).Height = 21
                            .Rows(Cat).Cells(0).Value = epm.PlayerName1
                            .Rows(Cat).Cells(0).Tag = epm.XDID

                            .Rows(Cat).Cells(1).Value = epm.CountryName1
                            .Rows(Cat).Cells(1).Tag = epm.CountryID1

                            .Rows(Cat).Cells(2).Value = GetSamllFlagIcon(epm.CountryName1)
                            .Rows(Cat).Cells(3).Value = epm.PlayerName2

                            .Rows(Cat).Cells(4).Value = epm.CountryName2
                            .Rows(Cat).Cells(4).Tag = epm.CountryID2

                            .Rows(Cat).Cells(5).Value = GetSamllFlagIcon(epm.CountryName2)
                            .Rows(Cat).Cells(6).Value = epm.Control

                            If epm.Control = "System" Then
                                .Rows(Cat).Cells(6).Style.Font = New Font(Me.Font, FontStyle.Regular)
                            Else
                                .Rows(Cat).Cells(6).Style.Font = New Font(Me.Font, FontStyle.Bold)
                            End If

                        End With

                        Cat = Cat + 1
                    End If

                    epm.MoveNext()

                Loop

                lst_XD.Rows(0).Selected = False

            End If

            ' Compares grid rows with 56, so skipped pairs do not count toward a full field.
            If lst_XD.Rows.Count < 56 Then
                WarningMsg = WarningMsg & "XD "
            End If

        End With

    End Sub

    ''' <summary>
    ''' Recounts ticked checkboxes in column 4 instead of trusting SelectedMS, returning 0 up to the
    ''' row count; an empty grid gives 0. Each row becomes the current cell in turn, which commits
    ''' any pending checkbox edit and leaves the last row current.
    ''' </summary>
    Private Function ValidateSelectedMS() As Integer
        Dim TotalSelected, iSelect, i As Integer

        TotalSelected = 0
        For i = 0 To lst_MS.Rows.Count - 1
            lst_MS.CurrentCell = lst_MS(4, i)
            iSelect = lst_MS.CurrentCell.Value

            If iSelect <> 0 Then
                TotalSelected = TotalSelected + 1
            End If
        Next

        ValidateSelectedMS = TotalSelected
    End Function

    ''' <summary>
    ''' Women's singles recount over checkbox column 4.
    ''' </summary>
    Private Function ValidateSelectedWS() As Integer
        Dim TotalSelected, iSelect, i As Integer

        TotalSelected = 0
        For i = 0 To lst_WS.Rows.Count - 1
            lst_WS.CurrentCell = lst_WS(4, i)
            iSelect = lst_WS.CurrentCell.Value

            If iSelect <> 0 Then
                TotalSelected = TotalSelected + 1
            End If
        Next

        ValidateSelectedWS = TotalSelected
    End Function

    ''' <summary>
    ''' Men's doubles recount over checkbox column 7, with the same commit-by-current-cell step.
    ''' </summary>
    Private Function ValidateSelectedMD() As Integer
        Dim TotalSelected, iSelect, i As Integer

        TotalSelected = 0
        For i = 0 To lst_MD.Rows.Count - 1
            lst_MD.CurrentCell = lst_MD(7, i)
            iSelect = lst_MD.CurrentCell.Value

            If iSelect <> 0 Then
                TotalSelected = TotalSelected + 1
            End If
        Next

        ValidateSelectedMD = TotalSelected
    End Function

    ''' <summary>
    ''' Women's doubles recount over checkbox column 7.
    ''' </summary>
    Private Function ValidateSelectedWD() As Integer
        Dim TotalSelected, iSelect, i As Integer

        TotalSelected = 0
        For i = 0 To lst_WD.Rows.Count - 1
            lst_WD.CurrentCell = lst_WD(7, i)
            iSelect = lst_WD.CurrentCell.Value

            If iSelect <> 0 Then
                TotalSelected = TotalSelected + 1
            End If
        Next

        ValidateSelectedWD = TotalSelected
    End Function

    ''' <summary>
    ''' Mixed doubles recount over checkbox column 7.
    ''' </summary>
    Private Function ValidateSelectedXD() As Integer
        Dim TotalSelected, iSelect, i As Integer

        TotalSelected = 0
        For i = 0 To lst_XD.Rows.Count - 1
            lst_XD.CurrentCell = lst_XD(7, i)
            iSelect = lst_XD.CurrentCell.Value

            If iSelect <> 0 Then
                TotalSelected = TotalSelected + 1
            End If
        Next

        ValidateSelectedXD = TotalSelected
    End Function

#End Region

#Region "Gathering All Other Players"
    ''' <summary>
    ''' Runs on the worker thread and tops up each enabled event in turn; disabled events keep
    ''' whatever the Next handler left in their arrays.
    ''' </summary>
    Private Sub GatheringAllOtherPlayers()

        If CurrentTournament.MSEvents <> 0 Then
            GatheringOtherMSPlayers()
        End If

        If CurrentTournament.MDEvents <> 0 Then
            GatheringOtherMDPlayers()
        End If

        If CurrentTournament.WSEvents <> 0 Then
            GatheringOtherWSPlayers()
        End If

        If CurrentTournament.WDEvents <> 0 Then
            GatheringOtherWDPlayers()
        End If

        If CurrentTournament.XDEvents <> 0 Then
            GatheringOtherXDPlayers()
        End If

    End Sub

    ''' <summary>
    ''' Counts the System-controlled rows of a grid whose Select cell is not ticked.
    ''' </summary>
    Private Function CountOpenSystemRows(ByVal lst As DataGridView, ByVal ControlCol As Integer, ByVal SelectCol As Integer) As Integer
        ' A ticked cell converts to -1 and an empty or unticked one to 0, so only unticked System
        ' rows add to n. Example: 70 System rows with 10 ticked give 60.
        Dim r, n As Integer
        For r = 0 To lst.Rows.Count - 1
            If lst.Rows(r).Cells(ControlCol).Value = "System" AndAlso CInt(lst.Rows(r).Cells(SelectCol).Value) = 0 Then n += 1
        Next
        Return n
    End Function

    ''' <summary>
    ''' Appends randomly chosen System rows not already in SelMS until it holds 56 entries or no
    ''' unpicked System row is left. Starting with 10 manual picks and 60 open System rows, Limit is
    ''' 70 and the loop stops at 56 after adding 46; with 20 open rows it stops at 30.
    ''' </summary>
    Private Sub GatheringOtherMSPlayers()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        ' Rows are drawn from the whole grid; a draw that lands on a non-System row is discarded
        ' and another is drawn.
        Dim Max_Row As Integer = lst_MS.Rows.Count

        ' Index 0 is unused, so the upper bound is the number of entries already held; with
        ' exactly 56 manual picks the loop does not run.
        j = SelMS.GetUpperBound(0)
        Dim Limit As Integer = j + CountOpenSystemRows(lst_MS, 3, 4)
        ' Ends once 56 distinct entries are held or every unpicked System row has been added.
        Do While j < 56 AndAlso j < Limit
            ' Next(0, Max_Row) returns 0 to Max_Row - 1, a valid row index. Draws can repeat, so
            ' more of them are rejected as the open rows run out.
            rnd = rnd_class.Next(0, Max_Row)

            If lst_MS.Rows(rnd).Cells(3).Value = "System" Then
                ' Searches entries 1 to j for this row's ID; a match exits early with i <= j,
                ' while no match leaves i at j + 1 after the loop.
                For i = 1 To j
                    If lst_MS.Rows(rnd).Cells(0).Tag = SelMS(i) Then
                        Exit For
                    End If
                Next
                If i > j Then
                    ' Grows both arrays by one and writes ID and country ID at the same new index;
                    ' j then becomes the new count.
                    ReDim Preserve SelMS(j + 1)
                    ReDim Preserve SelMSC(j + 1)
                    SelMS(j + 1) = CInt(lst_MS.Rows(rnd).Cells(0).Tag)
                    SelMSC(j + 1) = CInt(lst_MS.Rows(rnd).Cells(1).Tag)
                    j = SelMS.GetUpperBound(0)
                End If
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Women's singles top-up, same method as men's singles with Control in column 3 and the
    ''' checkbox in column 4.
    ''' </summary>
    Private Sub GatheringOtherWSPlayers()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_WS.Rows.Count

        j = SelWS.GetUpperBound(0)
        Dim Limit As Integer = j + CountOpenSystemRows(lst_WS, 3, 4)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            If lst_WS.Rows(rnd).Cells(3).Value = "System" Then
                For i = 1 To j
                    If lst_WS.Rows(rnd).Cells(0).Tag = SelWS(i) Then
                        Exit For
                    End If
                Next
                If i > j Then
                    ReDim Preserve SelWS(j + 1)
                    ReDim Preserve SelWSC(j + 1)
                    SelWS(j + 1) = CInt(lst_WS.Rows(rnd).Cells(0).Tag)
                    SelWSC(j + 1) = CInt(lst_WS.Rows(rnd).Cells(1).Tag)
                    j = SelWS.GetUpperBound(0)
                End If
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Men's doubles top-up; Control is column 6 and the checkbox column 7, and the pair ID is what
    ''' is checked for duplicates.
    ''' </summary>
    Private Sub GatheringOtherMDPlayers()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_MD.Rows.Count

        j = SelMD.GetUpperBound(0)
        Dim Limit As Integer = j + CountOpenSystemRows(lst_MD, 6, 7)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            If lst_MD.Rows(rnd).Cells(6).Value = "System" Then
                For i = 1 To j
                    If lst_MD.Rows(rnd).Cells(0).Tag = SelMD(i) Then
                        Exit For
                    End If
                Next
                If i > j Then
                    ReDim Preserve SelMD(j + 1)
                    ReDim Preserve SelMDC(j + 1)
                    SelMD(j + 1) = CInt(lst_MD.Rows(rnd).Cells(0).Tag)
                    SelMDC(j + 1) = CInt(lst_MD.Rows(rnd).Cells(1).Tag)
                    j = SelMD.GetUpperBound(0)
                End If
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Women's doubles top-up with the same doubles columns.
    ''' </summary>
    Private Sub GatheringOtherWDPlayers()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_WD.Rows.Count

        j = SelWD.GetUpperBound(0)
        Dim Limit As Integer = j + CountOpenSystemRows(lst_WD, 6, 7)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            If lst_WD.Rows(rnd).Cells(6).Value = "System" Then
                For i = 1 To j
                    If lst_WD.Rows(rnd).Cells(0).Tag = SelWD(i) Then
                        Exit For
                    End If
                Next
                If i > j Then
                    ReDim Preserve SelWD(j + 1)
                    ReDim Preserve SelWDC(j + 1)
                    SelWD(j + 1) = CInt(lst_WD.Rows(rnd).Cells(0).Tag)
                    SelWDC(j + 1) = CInt(lst_WD.Rows(rnd).Cells(1).Tag)
                    j = SelWD.GetUpperBound(0)
                End If
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Mixed doubles top-up with the same doubles columns.
    ''' </summary>
    Private Sub GatheringOtherXDPlayers()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_XD.Rows.Count

        j = SelXD.GetUpperBound(0)
        Dim Limit As Integer = j + CountOpenSystemRows(lst_XD, 6, 7)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            If lst_XD.Rows(rnd).Cells(6).Value = "System" Then
                For i = 1 To j
                    If lst_XD.Rows(rnd).Cells(0).Tag = SelXD(i) Then
                        Exit For
                    End If
                Next
                If i > j Then
                    ReDim Preserve SelXD(j + 1)
                    ReDim Preserve SelXDC(j + 1)
                    SelXD(j + 1) = CInt(lst_XD.Rows(rnd).Cells(0).Tag)
                    SelXDC(j + 1) = CInt(lst_XD.Rows(rnd).Cells(1).Tag)
                    j = SelXD.GetUpperBound(0)
                End If
            End If
        Loop

    End Sub

#End Region

#Region "BackgroundWorker Control"
    ''' <summary>
    ''' Pauses one second, then runs all top-ups on the worker thread; an exception thrown here
    ''' reaches RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub Worker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork
        Threading.Thread.Sleep(1000)
        GatheringAllOtherPlayers()
    End Sub

    Private Sub Worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        ' Closed first so the progress window disappears on both the error and the success path.
        frm.Close()
        If e.Error IsNot Nothing Then
            ' On failure the form stays open with lCoutinueWizard False, so the user can press
            ' Next again.
            MsgBox(e.Error.Message, MsgBoxStyle.Critical, "Select Players")
            Exit Sub
        End If
        ' Reached only after every enabled event has been topped up without an exception.
        lCoutinueWizard = True
        Me.Close()
    End Sub
#End Region

#Region "Auto Select and Clear Select"
    ''' <summary>
    ''' Shows the tally of the named event; an unknown code leaves the label as it was.
    ''' </summary>
    Private Sub Updated_SelectedLabel(ByVal Events As String)
        Select Case Events
            Case "MS"
                lbl_Selected.Text = "Selected MS : " & SelectedMS.ToString
            Case "MD"
                lbl_Selected.Text = "Selected MD : " & SelectedMD.ToString
            Case "WS"
                lbl_Selected.Text = "Selected WS : " & SelectedWS.ToString
            Case "WD"
                lbl_Selected.Text = "Selected WD : " & SelectedWD.ToString
            Case "XD"
                lbl_Selected.Text = "Selected XD : " & SelectedXD.ToString
        End Select
    End Sub

    ''' <summary>
    ''' One label serves all five grids, so switching tabs shows that event's tally.
    ''' </summary>
    Private Sub TabControl_SelectPlayers_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl_SelectPlayers.SelectedTabChanged
        Select Case e.NewTab.Name
            Case "TabItem_MS"
                Updated_SelectedLabel("MS")
            Case "TabItem_MD"
                Updated_SelectedLabel("MD")
            Case "TabItem_WS"
                Updated_SelectedLabel("WS")
            Case "TabItem_WD"
                Updated_SelectedLabel("WD")
            Case "TabItem_XD"
                Updated_SelectedLabel("XD")
        End Select
    End Sub

    Private Sub but_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Clear.Click
        ' Clears only the grid on the tab currently shown; other events keep their ticks.
        Select Case TabControl_SelectPlayers.SelectedTab.Name
            Case "TabItem_MS"
                Clear_Selection_MS()
            Case "TabItem_WS"
                Clear_Selection_WS()
            Case "TabItem_MD"
                Clear_Selection_MD()
            Case "TabItem_WD"
                Clear_Selection_WD()
            Case "TabItem_XD"
                Clear_Selection_XD()
        End Select
    End Sub

    ''' <summary>
    ''' Clearing first resets every tick, including those on bold non-System rows, so the open-row
    ''' count used by Auto covers every System row and the new tally starts from 0.
    ''' </summary>
    Private Sub but_Auto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Auto.Click
        Select Case TabControl_SelectPlayers.SelectedTab.Name
            Case "TabItem_MS"
                Clear_Selection_MS()
                Auto_Select_MS()
            Case "TabItem_WS"
                Clear_Selection_WS()
                Auto_Select_WS()
            Case "TabItem_MD"
                Clear_Selection_MD()
                Auto_Select_MD()
            Case "TabItem_WD"
                Clear_Selection_WD()
                Auto_Select_WD()
            Case "TabItem_XD"
                Clear_Selection_XD()
                Auto_Select_XD()
        End Select
    End Sub

    ''' <summary>
    ''' Unticks every row in column 4 and zeroes the tally to match; the Sel arrays are not touched
    ''' until Next.
    ''' </summary>
    Private Sub Clear_Selection_MS()
        Dim i As Integer

        For i = 0 To lst_MS.Rows.Count - 1
            lst_MS.Rows(i).Cells(4).Value = False
        Next

        SelectedMS = 0
        Updated_SelectedLabel("MS")

    End Sub

    ''' <summary>
    ''' Women's singles clear over checkbox column 4.
    ''' </summary>
    Private Sub Clear_Selection_WS()
        Dim i As Integer

        For i = 0 To lst_WS.Rows.Count - 1
            lst_WS.Rows(i).Cells(4).Value = False
        Next

        SelectedWS = 0
        Updated_SelectedLabel("WS")

    End Sub

    ''' <summary>
    ''' Men's doubles clear over checkbox column 7.
    ''' </summary>
    Private Sub Clear_Selection_MD()
        Dim i As Integer

        For i = 0 To lst_MD.Rows.Count - 1
            lst_MD.Rows(i).Cells(7).Value = False
        Next

        SelectedMD = 0
        Updated_SelectedLabel("MD")

    End Sub

    ''' <summary>
    ''' Women's doubles clear over checkbox column 7.
    ''' </summary>
    Private Sub Clear_Selection_WD()
        Dim i As Integer

        For i = 0 To lst_WD.Rows.Count - 1
            lst_WD.Rows(i).Cells(7).Value = False
        Next

        SelectedWD = 0
        Updated_SelectedLabel("WD")

    End Sub

    ''' <summary>
    ''' Mixed doubles clear over checkbox column 7.
    ''' </summary>
    Private Sub Clear_Selection_XD()
        Dim i As Integer

        For i = 0 To lst_XD.Rows.Count - 1
            lst_XD.Rows(i).Cells(7).Value = False
        Next

        SelectedXD = 0
        Updated_SelectedLabel("XD")

    End Sub

    ''' <summary>
    ''' Ticks up to 56 distinct System-controlled rows at random and sets the tally to the number
    ''' ticked; fewer are ticked when fewer such rows exist.
    ''' </summary>
    Private Sub Auto_Select_MS()
        ' Rows are drawn at random with repeats; a draw that lands on an already ticked System row
        ' is drawn again.
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_MS.Rows.Count

        j = 0
        ' Called right after a clear, so Limit is the number of System rows in the grid; 40 System
        ' rows give 40 ticks, 80 give 56.
        Dim Limit As Integer = CountOpenSystemRows(lst_MS, 3, 4)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            ' Non-System rows are never ticked by this method.
            If lst_MS.Rows(rnd).Cells(3).Value = "System" Then
                ' The loop tests the same cell each pass, so its outcome is one check: with j at 0
                ' the body is skipped and i ends at 1, ticking the row; later, an already ticked
                ' row exits with i = 1 <= j and is skipped.
                For i = 1 To j
                    If lst_MS.Rows(rnd).Cells(4).Value = True Then
                        Exit For
                    End If
                Next
                If i > j Then
                    ' Sets Value directly, so no click handler fires; the tally is set from j
                    ' after the loop instead.
                    lst_MS.Rows(rnd).Cells(4).Value = True
                    j += 1
                End If
            End If
        Loop

        ' j is 56 here, or fewer when the grid holds fewer System rows.
        SelectedMS = j
        Updated_SelectedLabel("MS")
    End Sub

    ''' <summary>
    ''' Women's singles auto-pick over Control column 3 and checkbox column 4.
    ''' </summary>
    Private Sub Auto_Select_WS()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_WS.Rows.Count

        j = 0
        Dim Limit As Integer = CountOpenSystemRows(lst_WS, 3, 4)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            If lst_WS.Rows(rnd).Cells(3).Value = "System" Then
                For i = 1 To j
                    If lst_WS.Rows(rnd).Cells(4).Value = True Then
                        Exit For
                    End If
                Next
                If i > j Then
                    lst_WS.Rows(rnd).Cells(4).Value = True
                    j += 1
                End If
            End If
        Loop

        SelectedWS = j
        Updated_SelectedLabel("WS")
    End Sub

    ''' <summary>
    ''' Men's doubles auto-pick over Control column 6 and checkbox column 7.
    ''' </summary>
    Private Sub Auto_Select_MD()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_MD.Rows.Count

        j = 0
        Dim Limit As Integer = CountOpenSystemRows(lst_MD, 6, 7)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            If lst_MD.Rows(rnd).Cells(6).Value = "System" Then
                For i = 1 To j
                    If lst_MD.Rows(rnd).Cells(7).Value = True Then
                        Exit For
                    End If
                Next
                If i > j Then
                    lst_MD.Rows(rnd).Cells(7).Value = True
                    j += 1
                End If
            End If
        Loop

        SelectedMD = j
        Updated_SelectedLabel("MD")
    End Sub

    ''' <summary>
    ''' Women's doubles auto-pick over Control column 6 and checkbox column 7.
    ''' </summary>
    Private Sub Auto_Select_WD()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_WD.Rows.Count

        j = 0
        Dim Limit As Integer = CountOpenSystemRows(lst_WD, 6, 7)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            If lst_WD.Rows(rnd).Cells(6).Value = "System" Then
                For i = 1 To j
                    If lst_WD.Rows(rnd).Cells(7).Value = True Then
                        Exit For
                    End If
                Next
                If i > j Then
                    lst_WD.Rows(rnd).Cells(7).Value = True
                    j += 1
                End If
            End If
        Loop

        SelectedWD = j
        Updated_SelectedLabel("WD")
    End Sub

    ''' <summary>
    ''' Mixed doubles auto-pick over Control column 6 and checkbox column 7.
    ''' </summary>
    Private Sub Auto_Select_XD()
        Dim i, j, rnd As Integer
        Dim rnd_class As New Random
        Dim Max_Row As Integer = lst_XD.Rows.Count

        j = 0
        Dim Limit As Integer = CountOpenSystemRows(lst_XD, 6, 7)
        Do While j < 56 AndAlso j < Limit
            rnd = rnd_class.Next(0, Max_Row)

            If lst_XD.Rows(rnd).Cells(6).Value = "System" Then
                For i = 1 To j
                    If lst_XD.Rows(rnd).Cells(7).Value = True Then
                        Exit For
                    End If
                Next
                If i > j Then
                    lst_XD.Rows(rnd).Cells(7).Value = True
                    j += 1
                End If
            End If
        Loop

        SelectedXD = j
        Updated_SelectedLabel("XD")
    End Sub

#End Region

End Class
