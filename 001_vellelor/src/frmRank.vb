' Shows five ranking grids for one ranking date, one per category code (MS, MD, WS, WD, XD).
' Passdata is the entry point: it sets the caption, stores the date and fills each grid. Each
' loader filters its view object on RankDate, orders the rows by Point descending and gives tied
' rows a shared rank. The double-click handlers read the rank from column 0 and the record ID from
' the Tag of column 1. They then open either rank details for the stored date or a player details
' form, so Passdata must run first. The mouse-move handlers show a hand cursor over the name
' column and the stats-icon column.
Imports MyGeneration.dOOdads

Public Class frmRank
    ''' <summary>
    ''' Set only by Passdata and read by the double-click handlers, which pass it to RankDetails.
    ''' Until Passdata runs it is Nothing.
    ''' </summary>
    Private lRankDate As String
    ''' <summary>
    ''' Each loader clears its own grid before filling it, so calling this again with another date
    ''' replaces the rows rather than appending to them. The five loaders share no state, so their
    ''' order only decides which grid fills first.
    ''' </summary>
    Sub Passdata(ByVal Title As String, ByVal RankDate As String)
        Me.Text = Title
        lRankDate = RankDate
        LoadMSRanking(RankDate)
        LoadMDRanking(RankDate)
        LoadWSRanking(RankDate)
        LoadWDRanking(RankDate)
        LoadXDRanking(RankDate)
    End Sub

    ''' <summary>
    ''' Assigns competition ranks: a row whose Point equals the previous row's shares its rank, and
    ''' the next different Point takes the row's position. Example with points 50, 50, 40, 30:
    ''' iRanking starts at 1 and iTopPoint at 50. Rows 1 and 2 get rank 1. Row 3 differs, so
    ''' iRanking becomes iCount = 3. Row 4 gets 4, giving ranks 1, 1, 3, 4.
    ''' </summary>
    Private Sub LoadMSRanking(ByVal RankDate As String)
        Dim obj As New V_Rank_MS
        Dim iRanking As Integer
        Dim iCount As Integer
        Dim iTopPoint As Integer

        lst_MS.Rows.Clear()
        With obj
            .ConnectionString = dbConn
            ' RankDate is compared with the Equal operand, so only rows for exactly this date
            ' string load. Load("AND") would join several Where parameters with AND, but only this
            ' one is set.
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            ' The descending order is required: the tie check compares each row only with the one
            ' before it, so unsorted points would give wrong ranks.
            .Query.AddOrderBy("Point", WhereParameter.Dir.DESC)
            .Query.Load("AND")

            ' An empty result leaves the grid cleared and skips the loop. It also avoids reading
            ' .Point before any row exists and indexing Rows(0) below.
            If .RowCount > 0 Then
                ' Moves the cursor to the first record so .Point gives the top score before the
                ' loop starts.
                .Rewind()
                iCount = 1
                iRanking = 1
                iTopPoint = .Point
                Do While Not .EOF
                    ' Because of the DESC order, a change in Point can only be a drop, which
                    ' starts a new rank at the current position.
                    If iTopPoint <> .Point Then
                        iRanking = iCount
                        iTopPoint = .Point
                    End If
                    lst_MS.Rows.Add()
                    ' iCount - 1 is the index of the row just added, because the grid was cleared
                    ' above and exactly one row is added per record.
                    lst_MS.Rows.Item(iCount - 1).Height = 21
                    lst_MS.Rows.Item(iCount - 1).Cells.Item(0).Value = iRanking
                    lst_MS.Rows.Item(iCount - 1).Cells.Item(1).Value = .PlayerName
                    ' The record ID is kept out of sight in the Tag of the name cell, and the
                    ' double-click handler reads it back from there.
                    lst_MS.Rows.Item(iCount - 1).Cells.Item(1).Tag = .ID
                    lst_MS.Rows.Item(iCount - 1).Cells.Item(2).Value = .CountryName
                    lst_MS.Rows.Item(iCount - 1).Cells.Item(3).Value = GetSamllFlagIcon(.CountryName)
                    lst_MS.Rows.Item(iCount - 1).Cells.Item(4).Value = .Total
                    ' Column 5 holds the stats icon, the column that lst_MS_CellDoubleClick and
                    ' lst_MS_CellMouseMove check for.
                    lst_MS.Rows.Item(iCount - 1).Cells.Item(5).Value = GetSamllFlagIcon("stats_icon")
                    lst_MS.Rows.Item(iCount - 1).Cells.Item(6).Value = .Point
                    iCount = iCount + 1
                    .MoveNext()
                Loop
                ' Clears the selection the grid puts on its first row after filling, so no player
                ' looks highlighted.
                lst_MS.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same steps as LoadMSRanking, on V_Rank_WS and lst_WS, with the same seven-column layout.
    ''' This is why the WS handlers also test column 5.
    ''' </summary>
    Private Sub LoadWSRanking(ByVal RankDate As String)
        Dim obj As New V_Rank_WS
        Dim iCount As Integer
        Dim iRanking As Integer
        ' Holds the Point of the last rank change, the same role as iTopPoint in the other
        ' loaders.
        Dim iTopPoin As Integer

        lst_WS.Rows.Clear()
        With obj
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("Point", WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                iCount = 1
                iRanking = 1
                iTopPoin = .Point
                Do While Not .EOF
                    If iTopPoin <> .Point Then
                        iRanking = iCount
                        iTopPoin = .Point
                    End If
                    lst_WS.Rows.Add()
                    lst_WS.Rows.Item(iCount - 1).Height = 21
                    lst_WS.Rows.Item(iCount - 1).Cells.Item(0).Value = iRanking
                    lst_WS.Rows.Item(iCount - 1).Cells.Item(1).Value = .PlayerName
                    lst_WS.Rows.Item(iCount - 1).Cells.Item(1).Tag = .ID
                    lst_WS.Rows.Item(iCount - 1).Cells.Item(2).Value = .CountryName
                    lst_WS.Rows.Item(iCount - 1).Cells.Item(3).Value = GetSamllFlagIcon(.CountryName)
                    lst_WS.Rows.Item(iCount - 1).Cells.Item(4).Value = .Total
                    lst_WS.Rows.Item(iCount - 1).Cells.Item(5).Value = GetSamllFlagIcon("stats_icon")
                    lst_WS.Rows.Item(iCount - 1).Cells.Item(6).Value = .Point
                    iCount = iCount + 1
                    .MoveNext()
                Loop
                lst_WS.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills a ten-column layout with two players per row: rank, first name, country and flag, then
    ''' second name, country and flag, then Total, the stats icon in column 8 and Point in column 9.
    ''' Ranks use the same tie rule as LoadMSRanking.
    ''' </summary>
    Private Sub LoadMDRanking(ByVal RankDate As String)
        Dim obj As New V_Rank_MD
        Dim iCount As Integer
        Dim iRanking As Integer
        Dim iTopPoint As Integer

        lst_MD.Rows.Clear()
        With obj
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("Point", WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                iCount = 1
                iRanking = 1
                iTopPoint = .Point
                Do While Not .EOF
                    If iTopPoint <> .Point Then
                        iRanking = iCount
                        iTopPoint = .Point
                    End If
                    lst_MD.Rows.Add()
                    lst_MD.Rows.Item(iCount - 1).Height = 21
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(0).Value = iRanking
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(1).Value = .PlayerName1
                    ' There is one ID per row, stored only on the first player's name cell, and
                    ' the double handlers read it from there.
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(1).Tag = .ID
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(2).Value = .CountryName1
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(3).Value = GetSamllFlagIcon(.CountryName1)
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(4).Value = .PlayerName2
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(5).Value = .CountryName2
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(6).Value = GetSamllFlagIcon(.CountryName2)
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(7).Value = .Total
                    ' Column 8 is the stats-icon column, which the MD double-click and mouse-move
                    ' handlers test for.
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(8).Value = GetSamllFlagIcon("stats_icon")
                    lst_MD.Rows.Item(iCount - 1).Cells.Item(9).Value = .Point
                    iCount = iCount + 1
                    .MoveNext()
                Loop
                lst_MD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same steps and column layout as LoadMDRanking, on V_Rank_WD and lst_WD.
    ''' </summary>
    Private Sub LoadWDRanking(ByVal RankDate As String)
        Dim obj As New V_Rank_WD
        Dim iCount As Integer
        Dim iRanking As Integer
        Dim iTopPoint As Integer

        lst_WD.Rows.Clear()
        With obj
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("Point", WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                iCount = 1
                iRanking = 1
                iTopPoint = .Point
                Do While Not .EOF
                    If iTopPoint <> .Point Then
                        iRanking = iCount
                        iTopPoint = .Point
                    End If
                    lst_WD.Rows.Add()
                    lst_WD.Rows.Item(iCount - 1).Height = 21
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(0).Value = iRanking
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(1).Value = .PlayerName1
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(1).Tag = .ID
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(2).Value = .CountryName1
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(3).Value = GetSamllFlagIcon(.CountryName1)
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(4).Value = .PlayerName2
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(5).Value = .CountryName2
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(6).Value = GetSamllFlagIcon(.CountryName2)
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(7).Value = .Total
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(8).Value = GetSamllFlagIcon("stats_icon")
                    lst_WD.Rows.Item(iCount - 1).Cells.Item(9).Value = .Point
                    iCount = iCount + 1
                    .MoveNext()
                Loop
                lst_WD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same steps and column layout as LoadMDRanking, on V_Rank_XD and lst_XD.
    ''' </summary>
    Private Sub LoadXDRanking(ByVal RankDate As String)
        Dim obj As New V_Rank_XD
        Dim iCount As Integer
        Dim iRanking As Integer
        Dim iTopPoint As Integer

        lst_XD.Rows.Clear()
        With obj
            .ConnectionString = dbConn
            .Where.RankDate.Value = RankDate
            .Where.RankDate.Operator = WhereParameter.Operand.Equal
            .Query.AddOrderBy("Point", WhereParameter.Dir.DESC)
            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                iCount = 1
                iRanking = 1
                iTopPoint = .Point
                Do While Not .EOF
                    If iTopPoint <> .Point Then
                        iRanking = iCount
                        iTopPoint = .Point
                    End If
                    lst_XD.Rows.Add()
                    lst_XD.Rows.Item(iCount - 1).Height = 21
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(0).Value = iRanking
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(1).Value = .PlayerName1
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(1).Tag = .ID
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(2).Value = .CountryName1
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(3).Value = GetSamllFlagIcon(.CountryName1)
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(4).Value = .PlayerName2
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(5).Value = .CountryName2
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(6).Value = GetSamllFlagIcon(.CountryName2)
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(7).Value = .Total
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(8).Value = GetSamllFlagIcon("stats_icon")
                    lst_XD.Rows.Item(iCount - 1).Cells.Item(9).Value = .Point
                    iCount = iCount + 1
                    .MoveNext()
                Loop
                lst_XD.Rows(0).Selected = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' A double-click on the stats column (5) opens rank details for this row's ID, the stored date
    ''' and the displayed rank. A double-click on any other data column opens the player's details
    ''' using the name in column 1. A RowIndex of -1 means the header row was double-clicked.
    ''' </summary>
    Private Sub lst_MS_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_MS.CellDoubleClick
        If e.RowIndex > -1 Then
            Dim iID As Integer
            Dim sName As String
            Dim iRank As Integer

            ' The Tag and Value are Objects set in LoadMSRanking and converted to Integer on
            ' assignment.
            iID = lst_MS.Rows.Item(e.RowIndex).Cells.Item(1).Tag
            iRank = lst_MS.Rows.Item(e.RowIndex).Cells.Item(0).Value
            If e.ColumnIndex = 5 Then
                RankDetails("MS", iID, lRankDate, iRank)
            Else
                sName = lst_MS.Rows.Item(e.RowIndex).Cells.Item(1).Value
                frmMain.LoadfrmPlayerDetailsSingle("MS", iID, sName)
            End If
        Else
            ' On a header double-click the current row is deselected. CurrentRow is Nothing when
            ' the grid has no rows, hence the check before using its Index.
            If lst_MS.CurrentRow IsNot Nothing AndAlso lst_MS.CurrentRow.Index > -1 Then
                lst_MS.Rows(lst_MS.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic as lst_MS_CellDoubleClick, for lst_WS with the code "WS" and the stats icon in
    ''' column 5.
    ''' </summary>
    Private Sub lst_WS_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_WS.CellDoubleClick
        If e.RowIndex > -1 Then
            Dim iID As Integer
            Dim sName As String
            Dim iRank As Integer

            iID = lst_WS.Rows.Item(e.RowIndex).Cells.Item(1).Tag
            iRank = lst_WS.Rows.Item(e.RowIndex).Cells.Item(0).Value
            If e.ColumnIndex = 5 Then
                RankDetails("WS", iID, lRankDate, iRank)
            Else
                sName = lst_WS.Rows.Item(e.RowIndex).Cells.Item(1).Value
                frmMain.LoadfrmPlayerDetailsSingle("WS", iID, sName)
            End If
        Else
            If lst_WS.CurrentRow IsNot Nothing AndAlso lst_WS.CurrentRow.Index > -1 Then
                lst_WS.Rows(lst_WS.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The double layout puts the stats icon in column 8. Player details get both names joined as
    ''' "first / second", for example "A / B", and go through LoadfrmPlayerDetailsDouble.
    ''' </summary>
    Private Sub lst_MD_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_MD.CellDoubleClick
        If e.RowIndex > -1 Then
            Dim iID As Integer
            Dim sName As String
            Dim iRank As Integer

            iRank = lst_MD.Rows.Item(e.RowIndex).Cells.Item(0).Value
            iID = lst_MD.Rows.Item(e.RowIndex).Cells.Item(1).Tag
            If e.ColumnIndex = 8 Then
                RankDetails("MD", iID, lRankDate, iRank)
            Else
                ' Columns 1 and 4 hold the two player names written by LoadMDRanking.
                sName = lst_MD.Rows.Item(e.RowIndex).Cells.Item(1).Value & " / " & lst_MD.Rows.Item(e.RowIndex).Cells.Item(4).Value
                frmMain.LoadfrmPlayerDetailsDouble("MD", iID, sName)
            End If
        Else
            If lst_MD.CurrentRow IsNot Nothing AndAlso lst_MD.CurrentRow.Index > -1 Then
                lst_MD.Rows(lst_MD.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same logic as lst_MD_CellDoubleClick, for lst_WD with the code "WD".
    ''' </summary>
    Private Sub lst_WD_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_WD.CellDoubleClick
        If e.RowIndex > -1 Then
            Dim iID As Integer
            Dim sName As String
            Dim iRank As Integer

            iRank = lst_WD.Rows.Item(e.RowIndex).Cells.Item(0).Value
            iID = lst_WD.Rows.Item(e.RowIndex).Cells.Item(1).Tag
            If e.ColumnIndex = 8 Then
                RankDetails("WD", iID, lRankDate, iRank)
            Else
                sName = lst_WD.Rows.Item(e.RowIndex).Cells.Item(1).Value & " / " & lst_WD.Rows.Item(e.RowIndex).Cells.Item(4).Value
                frmMain.LoadfrmPlayerDetailsDouble("WD", iID, sName)
            End If
        Else
            If lst_WD.CurrentRow IsNot Nothing AndAlso lst_WD.CurrentRow.Index > -1 Then
                lst_WD.Rows(lst_WD.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same logic as lst_MD_CellDoubleClick, for lst_XD with the code "XD".
    ''' </summary>
    Private Sub lst_XD_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_XD.CellDoubleClick
        If e.RowIndex > -1 Then
            Dim iID As Integer
            Dim sName As String
            Dim iRank As Integer

            iRank = lst_XD.Rows.Item(e.RowIndex).Cells.Item(0).Value
            iID = lst_XD.Rows.Item(e.RowIndex).Cells.Item(1).Tag
            If e.ColumnIndex = 8 Then
                RankDetails("XD", iID, lRankDate, iRank)
            Else
                sName = lst_XD.Rows.Item(e.RowIndex).Cells.Item(1).Value & " / " & lst_XD.Rows.Item(e.RowIndex).Cells.Item(4).Value
                frmMain.LoadfrmPlayerDetailsDouble("XD", iID, sName)
            End If
        Else
            If lst_XD.CurrentRow IsNot Nothing AndAlso lst_XD.CurrentRow.Index > -1 Then
                lst_XD.Rows(lst_XD.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The hand cursor marks the name column (1) and the stats column (5). Double-clicking other
    ''' data columns still opens player details. Cursor.Current lasts only until the cursor is next
    ''' reset, so it is set on every move.
    ''' </summary>
    Private Sub lst_MS_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_MS.CellMouseMove
        If e.ColumnIndex = 1 OrElse e.ColumnIndex = 5 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Uses columns 1 and 8 to match the double layout, where the stats icon sits in column 8.
    ''' </summary>
    Private Sub lst_MD_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_MD.CellMouseMove
        If e.ColumnIndex = 1 OrElse e.ColumnIndex = 8 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Same as lst_MD_CellMouseMove, for lst_WD.
    ''' </summary>
    Private Sub lst_WD_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_WD.CellMouseMove
        If e.ColumnIndex = 1 OrElse e.ColumnIndex = 8 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Same as lst_MS_CellMouseMove, for lst_WS, whose stats icon is also in column 5.
    ''' </summary>
    Private Sub lst_WS_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_WS.CellMouseMove
        If e.ColumnIndex = 1 OrElse e.ColumnIndex = 5 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Same as lst_MD_CellMouseMove, for lst_XD.
    ''' </summary>
    Private Sub lst_XD_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_XD.CellMouseMove
        If e.ColumnIndex = 1 OrElse e.ColumnIndex = 8 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub

End Class
