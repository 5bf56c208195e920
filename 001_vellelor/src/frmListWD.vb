' Shows records from the V_WD view in a grid, where each row pairs two players. For each player a
' row holds the name with a PlayerStatus suffix, the country and a small flag icon, followed by a
' Control value and an "X" when EndParthner is nonzero. On load the grid gets every record, and
' the country combo gets a blank entry followed by countries sorted by name. Find rebuilds the
' grid from a filtered query, while ListAll and Add reload the full list. Double-clicking a row
' passes the WDID kept in the first cell's Tag to the main form.
Imports MyGeneration.dOOdads

Public Class frmListWD

    Private Sub frmListWD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim _Countries As New Countries
        LoadWDLists()
        ' The blank item with ID 0 sits at index 0, so Find treats index 0, like -1, as "no
        ' country chosen".
        cbo_Country.Items.Add(New ComboBoxItems("", 0))
        With _Countries
            .ConnectionString = dbConn
            .Query.AddOrderBy("CountryName", WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                Do Until .EOF
                    cbo_Country.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                    .MoveNext()
                Loop
            End If
        End With
    End Sub

    Private Sub LoadWDLists()
        Dim _WD As New V_WD
        Dim _count As Integer

        ' The grid must be emptied first because rows are addressed by _count starting at 0, so
        ' any leftover rows would put values into the wrong row.
        lst_WD.Rows.Clear()
        With _WD
            .ConnectionString = dbConn
            .Query.AddOrderBy("CountryName1", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("PlayerName1", WhereParameter.Dir.ASC)
            .Query.Load()

            If .RowCount > 0 Then
                .Rewind()
                _count = 0
                Do Until .EOF
                    lst_WD.Rows.Add()
                    lst_WD.Rows(_count).Height = 21
                    lst_WD.Rows(_count).Cells(0).Value = .PlayerName1 & PlayerStatus(.Injure1, .Retire1)
                    ' Tag keeps the record's WDID; the Add and double-click handlers read it back
                    ' from here.
                    lst_WD.Rows(_count).Cells(0).Tag = .WDID
                    lst_WD.Rows(_count).Cells(1).Value = .CountryName1
                    lst_WD.Rows(_count).Cells(2).Value = GetSamllFlagIcon(.CountryName1)
                    lst_WD.Rows(_count).Cells(3).Value = .PlayerName2 & PlayerStatus(.Injure2, .Retire2)
                    lst_WD.Rows(_count).Cells(4).Value = .CountryName2
                    lst_WD.Rows(_count).Cells(5).Value = GetSamllFlagIcon(.CountryName2)
                    lst_WD.Rows(_count).Cells(6).Value = .Control
                    ' The cell is left empty unless EndParthner is nonzero.
                    If .EndParthner <> 0 Then lst_WD.Rows(_count).Cells(7).Value = "X"
                    .MoveNext()
                    _count += 1
                Loop
                ' Row 0 is guaranteed to exist here because RowCount > 0, and clearing its
                ' selection removes the grid's default highlight on the first row.
                lst_WD.Rows(0).Selected = False
            End If
        End With
    End Sub

    Private Sub but_ListAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_ListAll.Click
        LoadWDLists()
    End Sub

    Private Sub but_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Add.Click
        Dim _WDID As Integer
        Dim _count As Integer
        ' The list is reloaded only when the returned ID is positive; zero or less leaves the grid
        ' untouched.
        _WDID = AddWD("Add", 0, 0)
        If _WDID > 0 Then
            LoadWDLists()
            ' Every row whose Tag equals the new ID is selected and scrolled into view. With one
            ' match, the newly added record ends up selected and visible.
            For _count = lst_WD.Rows.Count - 1 To 0 Step -1
                If lst_WD.Rows(_count).Cells(0).Tag = _WDID Then
                    lst_WD.Rows(_count).Selected = True
                    lst_WD.FirstDisplayedScrollingRowIndex = _count
                End If
            Next
        End If
    End Sub

    Private Sub but_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Find.Click
        Dim _WD As New V_WD
        Dim _ComboBoxItems As ComboBoxItems
        Dim _count As Integer
        _ComboBoxItems = New ComboBoxItems

        ' At least one criterion is needed: either a name that is not blank after trimming, or a
        ' country other than the blank entry or no selection.
        If Trim(txt_PlayerName.Text) = "" And cbo_Country.SelectedIndex <= 0 Then
            MsgBox("Please enter Player Name or Country", 64, "Player Lists")
            txt_PlayerName.Focus()
            Exit Sub
        End If
        lst_WD.Rows.Clear()

        With _WD
            .ConnectionString = dbConn

            ' The resulting filter is (PlayerName1 LIKE %text% AND CountryID1 = id) OR
            ' (PlayerName2 LIKE %text% AND CountryID2 = id). For example, "ann" with country 5
            ' matches a row if either side has both. The AND is added only when a name is given,
            ' so a country-only search becomes CountryID1 = id OR CountryID2 = id.
            .Query.OpenParenthesis()
            If Trim(txt_PlayerName.Text) <> "" Then
                .Where.PlayerName1.Value = "%" & Trim(txt_PlayerName.Text) & "%"
                .Where.PlayerName1.Operator = WhereParameter.Operand.Like
            End If
            If cbo_Country.SelectedIndex <> -1 And cbo_Country.SelectedIndex <> 0 Then
                _ComboBoxItems = CType(cbo_Country.Items(cbo_Country.SelectedIndex), ComboBoxItems)
                If Trim(txt_PlayerName.Text) <> "" Then _
                    .Where.CountryID1.Conjuction = WhereParameter.Conj.AND_
                .Where.CountryID1.Value = _ComboBoxItems.ID
                .Where.CountryID1.Operator = WhereParameter.Operand.Equal
            End If
            .Query.CloseParenthesis()

            .Query.AddConjunction(WhereParameter.Conj.OR_)

            .Query.OpenParenthesis()
            If Trim(txt_PlayerName.Text) <> "" Then
                .Where.PlayerName2.Value = "%" & Trim(txt_PlayerName.Text) & "%"
                .Where.PlayerName2.Operator = WhereParameter.Operand.Like
            End If
            If cbo_Country.SelectedIndex <> -1 And cbo_Country.SelectedIndex <> 0 Then
                _ComboBoxItems = CType(cbo_Country.Items(cbo_Country.SelectedIndex), ComboBoxItems)
                If Trim(txt_PlayerName.Text) <> "" Then _
                    .Where.CountryID2.Conjuction = WhereParameter.Conj.AND_
                .Where.CountryID2.Value = _ComboBoxItems.ID
                .Where.CountryID2.Operator = WhereParameter.Operand.Equal
            End If
            .Query.CloseParenthesis()

            ' Results are sorted only by the first player's name, unlike the full list, which
            ' sorts by country first.
            .Query.AddOrderBy("PlayerName1", WhereParameter.Dir.ASC)

            .Query.Load()

            ' Unlike LoadWDLists, the first row's selection is not cleared after filling.
            If .RowCount > 0 Then
                .Rewind()
                _count = 0
                Do Until .EOF
                    lst_WD.Rows.Add()
                    lst_WD.Rows(_count).Height = 21
                    lst_WD.Rows(_count).Cells(0).Value = .PlayerName1 & PlayerStatus(.Injure1, .Retire1)
                    lst_WD.Rows(_count).Cells(0).Tag = .WDID
                    lst_WD.Rows(_count).Cells(1).Value = .CountryName1
                    lst_WD.Rows(_count).Cells(2).Value = GetSamllFlagIcon(.CountryName1)
                    lst_WD.Rows(_count).Cells(3).Value = .PlayerName2 & PlayerStatus(.Injure2, .Retire2)
                    lst_WD.Rows(_count).Cells(4).Value = .CountryName2
                    lst_WD.Rows(_count).Cells(5).Value = GetSamllFlagIcon(.CountryName2)
                    lst_WD.Rows(_count).Cells(6).Value = .Control
                    If .EndParthner <> 0 Then lst_WD.Rows(_count).Cells(7).Value = "X"
                    .MoveNext()
                    _count += 1
                Loop
            End If
        End With

    End Sub

    Private Sub lst_WD_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_WD.CellDoubleClick
        Dim _WDID As Integer
        Dim _PlayerNames As String
        ' RowIndex -1 means the column header was double-clicked. That action clears the current
        ' row's selection instead of opening details.
        If e.RowIndex > -1 Then
            _WDID = CType(lst_WD.Rows(e.RowIndex).Cells(0).Tag, Integer)
            ' The caption is built from the displayed cell values, so it includes any PlayerStatus
            ' suffix.
            _PlayerNames = lst_WD.Rows(e.RowIndex).Cells(0).Value & " / " & lst_WD.Rows(e.RowIndex).Cells(3).Value
            frmMain.LoadfrmPlayerDetailsDouble("WD", _WDID, _PlayerNames)
        Else
            If lst_WD.CurrentRow IsNot Nothing AndAlso lst_WD.CurrentRow.Index > -1 Then
                lst_WD.Rows(lst_WD.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    Private Sub lst_WD_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_WD.CellMouseMove
        ' Shows a hand cursor over columns 0 and 3, the player-name columns.
        If e.ColumnIndex = 0 Or e.ColumnIndex = 3 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub lst_WD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_WD.RowsAdded
        ' The row header gets a 1-based number. Rows are added one at a time, so e.RowIndex is
        ' each new row's own index.
        lst_WD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub


End Class
