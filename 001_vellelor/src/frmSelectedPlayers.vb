''' <summary>
''' Shows the entries already picked for each tournament event on its own tab, then moves the wizard
''' forward. On load, each event whose format is not None builds a comma-joined ID list from its
''' matching Sel array. It queries the matching view with an IN filter and fills that tab's grid,
''' and the tabs of the other events are hidden. Pressing Next shows a progress window and starts a
''' background worker that waits two seconds. When the worker finishes, its completion handler
''' closes that window, sets lCoutinueWizard to True and closes this form. Code that opens this form
''' can read that flag after it closes to decide whether to continue.
''' </summary>
Public Class frmSelectedPlayers

    ''' <summary>
    ''' Scratch strings shared by every Load*Lists method: InStr collects the IDs and Comma is the
    ''' separator. Each method resets both before use, so the results of one event never leak into
    ''' the next.
    ''' </summary>
    Dim InStr, Comma As String
    ''' <summary>
    ''' Set to False on load and to True only by the worker's completion handler. Closing the form
    ''' any other way leaves it False.
    ''' </summary>
    Public lCoutinueWizard As Boolean
    ''' <summary>
    ''' The progress window. Each Next click replaces it with a new instance, so the completion
    ''' handler closes the one actually shown.
    ''' </summary>
    Dim frm As New frmInProgress

    ''' <summary>
    ''' Each of the five event blocks is independent. A tab is shown and its grid filled only when
    ''' that event has a competition format.
    ''' </summary>
    Private Sub frmSelectedPlayers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lCoutinueWizard = False
        If CurrentTournament.MSEvents <> CompetitionFormatEnum.None Then
            LoadMSLists()
            Me.TabItem_MS.Visible = True
        Else
            Me.TabItem_MS.Visible = False
        End If

        If CurrentTournament.MDEvents <> CompetitionFormatEnum.None Then
            LoadMDLists()
            Me.TabItem_MD.Visible = True
        Else
            Me.TabItem_MD.Visible = False
        End If

        If CurrentTournament.WSEvents <> CompetitionFormatEnum.None Then
            LoadWSLists()
            Me.TabItem_WS.Visible = True
        Else
            Me.TabItem_WS.Visible = False
        End If

        If CurrentTournament.WDEvents <> CompetitionFormatEnum.None Then
            LoadWDLists()
            Me.TabItem_WD.Visible = True
        Else
            Me.TabItem_WD.Visible = False
        End If

        If CurrentTournament.XDEvents <> CompetitionFormatEnum.None Then
            LoadXDLists()
            Me.TabItem_XD.Visible = True
        Else
            Me.TabItem_XD.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the men's singles grid with one row per selected entry: player name (PlayerID in Tag),
    ''' country, flag and Control.
    ''' </summary>
    Private Sub LoadMSLists()
        Dim x As Integer
        Dim v As New V_MS
        InStr = ""
        Comma = ""

        ' The loop starts at index 1, so element 0 of SelMS is never used. For example, with SelMS
        ' = {_, 12, 7, 30}, the upper bound is 3 and InStr becomes "12,7,30".
        For x = 1 To SelMS.GetUpperBound(0) Step 1
            InStr = InStr & Comma & SelMS(x).ToString()
            Comma = ","
        Next

        lst_MS.Rows.Clear()
        With v
            .ConnectionString = dbConn
            ' The whole comma-joined list goes in as one value and is paired with the In operand
            ' below. The view's MSID must match one of the listed IDs.
            .Where.MSID.Value = InStr
            .Where.MSID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.In
            ' Rows come back sorted by country, then by player name within each country, and the
            ' grid keeps that order.
            .Query.AddOrderBy(V_MS.ColumnNames.CountryName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_MS.ColumnNames.PlayerName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                ' x now becomes the grid row index. The grid was cleared above, so each Rows.Add
                ' appends at position x, and x runs 0, 1, 2 in step with the records.
                x = 0
                While Not .EOF
                    lst_MS.Rows.Add()
                    lst_MS.Rows.Item(x).Height = 21
                    lst_MS.Rows.Item(x).Cells(0).Value = .PlayerName
                    ' The player ID is kept in the name cell's Tag and not shown, so other code
                    ' can find the player behind a visible row.
                    lst_MS.Rows.Item(x).Cells(0).Tag = .PlayerID
                    lst_MS.Rows.Item(x).Cells(1).Value = .CountryName
                    lst_MS.Rows.Item(x).Cells(2).Value = GetSamllFlagIcon(.CountryName)
                    lst_MS.Rows.Item(x).Cells(3).Value = .Control
                    .MoveNext()
                    x = x + 1
                End While
                ' Clears the grid's default selection of the first row. This only runs inside the
                ' RowCount check, because Rows(0) exists only when at least one record was loaded.
                lst_MS.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same steps as the men's singles loader, using SelWS, the V_WS view and the lst_WS grid.
    ''' </summary>
    Private Sub LoadWSLists()
        Dim x As Integer
        Dim v As New V_WS
        InStr = ""
        Comma = ""

        For x = 1 To SelWS.GetUpperBound(0) Step 1
            InStr = InStr & Comma & SelWS(x).ToString()
            Comma = ","
        Next

        lst_WS.Rows.Clear()
        With v
            .ConnectionString = dbConn
            .Where.WSID.Value = InStr
            .Where.WSID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.In
            .Query.AddOrderBy(V_WS.ColumnNames.CountryName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_WS.ColumnNames.PlayerName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                x = 0
                While Not .EOF
                    lst_WS.Rows.Add()
                    lst_WS.Rows.Item(x).Height = 21
                    lst_WS.Rows.Item(x).Cells(0).Value = .PlayerName
                    lst_WS.Rows.Item(x).Cells(0).Tag = .PlayerID
                    lst_WS.Rows.Item(x).Cells(1).Value = .CountryName
                    lst_WS.Rows.Item(x).Cells(2).Value = GetSamllFlagIcon(.CountryName)
                    lst_WS.Rows.Item(x).Cells(3).Value = .Control
                    .MoveNext()
                    x = x + 1
                End While
                lst_WS.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Doubles version: each row shows both partners, so it fills seven cells and not four.
    ''' </summary>
    Private Sub LoadMDLists()
        Dim x As Integer
        Dim v As New V_MD
        InStr = ""
        Comma = ""

        For x = 1 To SelMD.GetUpperBound(0) Step 1
            InStr = InStr & Comma & SelMD(x).ToString()
            Comma = ","
        Next

        lst_MD.Rows.Clear()
        With v
            .ConnectionString = dbConn
            .Where.MDID.Value = InStr
            .Where.MDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.In
            .Query.AddOrderBy(V_MD.ColumnNames.CountryName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_MD.ColumnNames.PlayerName, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                x = 0
                While Not .EOF
                    lst_MD.Rows.Add()
                    lst_MD.Rows.Item(x).Height = 21
                    lst_MD.Rows.Item(x).Cells(0).Value = .PlayerName
                    ' Unlike singles, the Tag here holds the pair entry ID (MDID), not a player
                    ' ID.
                    lst_MD.Rows.Item(x).Cells(0).Tag = .MDID
                    lst_MD.Rows.Item(x).Cells(1).Value = .CountryName
                    lst_MD.Rows.Item(x).Cells(2).Value = GetSamllFlagIcon(.CountryName)
                    ' Columns 3 to 5 repeat name, country and flag for the partner, using the
                    ' view's "_1" fields. The partner's country ID is kept in the Tag of cell 4.
                    lst_MD.Rows.Item(x).Cells(3).Value = .PlayerName_1
                    lst_MD.Rows.Item(x).Cells(4).Value = .CountryName_1
                    lst_MD.Rows.Item(x).Cells(4).Tag = .CountryID_1
                    lst_MD.Rows.Item(x).Cells(5).Value = GetSamllFlagIcon(.CountryName_1)
                    lst_MD.Rows.Item(x).Cells(6).Value = .Control
                    .MoveNext()
                    x = x + 1
                End While
                lst_MD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Women's doubles loader. The view numbers its fields 1 and 2 for the two partners, not with
    ''' the "_1" suffix used by V_MD.
    ''' </summary>
    Private Sub LoadWDLists()
        Dim x As Integer
        Dim v As New V_WD
        InStr = ""
        Comma = ""

        For x = 1 To SelWD.GetUpperBound(0) Step 1
            InStr = InStr & Comma & SelWD(x).ToString()
            Comma = ","
        Next

        lst_WD.Rows.Clear()
        With v
            .ConnectionString = dbConn
            .Where.WDID.Value = InStr
            .Where.WDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.In
            ' Sorting uses only the first partner's country and name, so the second partner's
            ' values play no part in the row order.
            .Query.AddOrderBy(V_WD.ColumnNames.CountryName1, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_WD.ColumnNames.PlayerName1, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                x = 0
                While Not .EOF
                    lst_WD.Rows.Add()
                    lst_WD.Rows.Item(x).Height = 21
                    lst_WD.Rows.Item(x).Cells(0).Value = .PlayerName1
                    lst_WD.Rows.Item(x).Cells(0).Tag = .WDID
                    lst_WD.Rows.Item(x).Cells(1).Value = .CountryName1
                    lst_WD.Rows.Item(x).Cells(2).Value = GetSamllFlagIcon(.CountryName1)
                    lst_WD.Rows.Item(x).Cells(3).Value = .PlayerName2
                    lst_WD.Rows.Item(x).Cells(4).Value = .CountryName2
                    lst_WD.Rows.Item(x).Cells(4).Tag = .CountryID2
                    lst_WD.Rows.Item(x).Cells(5).Value = GetSamllFlagIcon(.CountryName2)
                    lst_WD.Rows.Item(x).Cells(6).Value = .Control
                    .MoveNext()
                    x = x + 1
                End While
                lst_WD.Rows(0).Selected = False
            End If
        End With
    End Sub
    ''' <summary>
    ''' Mixed doubles loader, laid out the same way as women's doubles: the XDID goes in Tag, and
    ''' the second partner's country ID goes in cell 4's Tag.
    ''' </summary>
    Private Sub LoadXDLists()
        Dim x As Integer
        Dim v As New V_XD
        InStr = ""
        Comma = ""

        For x = 1 To SelXD.GetUpperBound(0) Step 1
            InStr = InStr & Comma & SelXD(x).ToString()
            Comma = ","
        Next

        lst_XD.Rows.Clear()
        With v
            .ConnectionString = dbConn
            .Where.XDID.Value = InStr
            .Where.XDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.In
            .Query.AddOrderBy(V_XD.ColumnNames.CountryName1, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy(V_XD.ColumnNames.PlayerName1, MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                x = 0
                While Not .EOF
                    lst_XD.Rows.Add()
                    lst_XD.Rows.Item(x).Height = 21
                    lst_XD.Rows.Item(x).Cells(0).Value = .PlayerName1
                    lst_XD.Rows.Item(x).Cells(0).Tag = .XDID
                    lst_XD.Rows.Item(x).Cells(1).Value = .CountryName1
                    lst_XD.Rows.Item(x).Cells(2).Value = GetSamllFlagIcon(.CountryName1)
                    lst_XD.Rows.Item(x).Cells(3).Value = .PlayerName2
                    lst_XD.Rows.Item(x).Cells(4).Value = .CountryName2
                    lst_XD.Rows.Item(x).Cells(4).Tag = .CountryID2
                    lst_XD.Rows.Item(x).Cells(5).Value = GetSamllFlagIcon(.CountryName2)
                    lst_XD.Rows.Item(x).Cells(6).Value = .Control
                    .MoveNext()
                    x = x + 1
                End While
                lst_XD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Numbers each row header from 1. For example, the row added at index 0 shows "1" and index 4
    ''' shows "5". This fires for every Rows.Add in LoadMSLists.
    ''' </summary>
    Private Sub lst_MS_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_MS.RowsAdded
        Me.lst_MS.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString()
    End Sub

    Private Sub lst_WS_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_WS.RowsAdded
        Me.lst_WS.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString()
    End Sub
    Private Sub lst_MD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_MD.RowsAdded
        Me.lst_MD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString()
    End Sub

    Private Sub lst_WD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_WD.RowsAdded
        Me.lst_WD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString()
    End Sub

    ''' <summary>
    ''' Same 1-based header numbering for the mixed doubles grid.
    ''' </summary>
    Private Sub lst_xD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_XD.RowsAdded
        Me.lst_XD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString()
    End Sub

    ''' <summary>
    ''' A BackgroundWorker that is still running throws InvalidOperationException if RunWorkerAsync
    ''' is called again. This guard makes repeated clicks during the wait do nothing.
    ''' </summary>
    Private Sub but_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Next.Click
        If Worker.IsBusy Then Exit Sub
        frm = New frmInProgress
        frm.lbl_Description.Text = "Players seeding....."
        ' Show is non-modal, so this form's message loop keeps running and the completion event
        ' can still be raised while the progress window is open.
        frm.Show()
        Worker.RunWorkerAsync()

    End Sub
    ''' <summary>
    ''' Runs on a thread-pool thread, so it must not touch any form controls. Here it only blocks
    ''' for 2000 ms.
    ''' </summary>
    Private Sub Worker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork

        Threading.Thread.Sleep(2000)

    End Sub
    ''' <summary>
    ''' Started from the UI thread, this handler runs back on it, so closing forms here is allowed.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted

        frm.Close()
        ' The flag is set before Me.Close, so by the time the form has closed the caller sees
        ' True.
        lCoutinueWizard = True
        Me.Close()

    End Sub

End Class
