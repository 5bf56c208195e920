' Shows players from the V_MS view in the lst_MS grid and lets the user narrow the list by a name
' fragment and a country chosen in cbo_Country. LoadMSLists and but_Find_Click fill the grid in
' the same way, and each keeps the record's MSID in the Tag of the row's first cell. Adding a
' player and double-clicking a row both rely on that Tag to find the record. The RowsAdded handler
' numbers every row header as the grid is filled.
Imports MyGeneration.dOOdads
Public Class FrmListMS
    Private Sub FrmListMS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Countries As New Countries

        LoadMSLists()

        ' The blank item at index 0 with ID 0 acts as "no country". but_Find_Click skips the
        ' country filter when it is selected.
        cbo_Country.Items.Add(New ComboBoxItems("", 0))

        With Countries
            .ConnectionString = dbConn
            .Query.AddOrderBy("CountryName", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            ' Countries are added sorted by name, so combo indexes from 1 up follow CountryName
            ' order.
            If .RowCount > 0 Then
                Do While Not .EOF
                    cbo_Country.Items.Add(New ComboBoxItems(Countries.CountryName, CInt(Countries.CountryID)))
                    .MoveNext()
                Loop
            End If
        End With
    End Sub

    Private Sub LoadMSLists()
        Dim V_MS As New V_MS, i As Integer

        ' Clearing first means the RowsAdded handler numbers rows from 1 again.
        lst_MS.Rows.Clear()
        With V_MS
            .ConnectionString = dbConn
            .Query.AddOrderBy("CountryName", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("PlayerName", WhereParameter.Dir.ASC)

            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                Do While Not .EOF
                    lst_MS.Rows.Add()
                    lst_MS.Rows(i).Height = 21
                    ' The name cell holds the player name followed by whatever PlayerStatus
                    ' returns for the injured and retired flags.
                    lst_MS.Rows(i).Cells.Item(0).Value = V_MS.PlayerName & PlayerStatus(V_MS.Injure <> 0, V_MS.Retire <> 0)
                    lst_MS.Rows(i).Cells.Item(0).Tag = V_MS.MSID
                    lst_MS.Rows(i).Cells.Item(1).Value = V_MS.CountryName
                    lst_MS.Rows(i).Cells.Item(2).Value = GetSamllFlagIcon(V_MS.CountryName)
                    lst_MS.Rows(i).Cells.Item(3).Value = V_MS.Control

                    .MoveNext()
                    i = i + 1
                Loop
                ' Clears the selection the grid gives the first row. This runs only when rows
                ' exist, so row 0 is present.
                lst_MS.Rows(0).Selected = False
            End If
        End With
    End Sub

    Private Sub but_Find_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_Find.Click
        Dim V_MS As New V_MS, CB As New ComboBoxItems, i As Integer
        ' Only a blank name with nothing selected is rejected. A blank name with the blank country
        ' item (index 0) passes, and the query then has no filter and returns every player sorted
        ' by name.
        If (Trim(txt_PlayerName.Text) = "") And (cbo_Country.SelectedIndex = -1) Then
            MsgBox("Please enter Player Name or Country", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Information, "Player Lists")
            txt_PlayerName.Focus()
            Exit Sub
        End If

        lst_MS.Rows.Clear()
        With V_MS
            .ConnectionString = dbConn
            If (Trim(txt_PlayerName.Text) <> "") Then
                ' The fragment is wrapped for a LIKE match, so "ann" becomes "%ann%" and matches
                ' the fragment anywhere in the name.
                .Where.PlayerName.Value = "%" & Trim(txt_PlayerName.Text) & "%"
                .Where.PlayerName.Operator = WhereParameter.Operand.Like
            End If
            If (cbo_Country.SelectedIndex <> -1) And cbo_Country.SelectedIndex <> 0 Then
                CB = cbo_Country.Items.Item(cbo_Country.SelectedIndex)
                ' The And conjunction is needed only when a name condition comes before the
                ' country condition.
                If (Trim(txt_PlayerName.Text) <> "") Then
                    .Where.CountryID.Conjuction = WhereParameter.Conj.And
                End If
                .Where.CountryID.Value = CB.ID
                .Where.CountryID.Operator = WhereParameter.Operand.Equal
            End If
            .Query.AddOrderBy("PlayerName", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                Do While Not .EOF
                    lst_MS.Rows.Add()
                    lst_MS.Rows(i).Height = 21
                    lst_MS.Rows(i).Cells.Item(0).Value = V_MS.PlayerName & PlayerStatus(V_MS.Injure <> 0, V_MS.Retire <> 0)
                    lst_MS.Rows(i).Cells.Item(0).Tag = V_MS.MSID
                    lst_MS.Rows(i).Cells.Item(1).Value = V_MS.CountryName
                    lst_MS.Rows(i).Cells.Item(2).Value = GetSamllFlagIcon(V_MS.CountryName)
                    lst_MS.Rows(i).Cells.Item(3).Value = V_MS.Control

                    .MoveNext()
                    i = i + 1
                Loop
            End If
        End With
    End Sub

    Private Sub but_ListAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_ListAll.Click
        LoadMSLists()
    End Sub

    Private Sub but_Add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_Add.Click
        Dim intResult As Integer, i As Integer
        ' A positive result is treated as the new record's MSID. Zero or less leaves the grid
        ' unchanged.
        intResult = AddMS("Add", 0, 0)
        If intResult > 0 Then
            LoadMSLists()
            ' Reloads, then selects and scrolls to the row whose Tag equals the new ID. The loop
            ' does not stop early, so if several rows match, the lowest index is scrolled to last.
            For i = lst_MS.Rows.Count - 1 To 0 Step -1
                If lst_MS.Rows(i).Cells.Item(0).Tag = intResult Then
                    lst_MS.Rows.Item(i).Selected = True
                    lst_MS.FirstDisplayedScrollingRowIndex = i
                End If
            Next
        End If
    End Sub

    Private Sub lst_MS_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_MS.CellDoubleClick
        ' RowIndex is -1 for a double-click on the column header. In that case the current row is
        ' only deselected.
        If e.RowIndex > -1 Then
            Dim ID As Integer
            ID = lst_MS.Rows(e.RowIndex).Cells.Item(0).Tag
            Dim Name As String
            ' The name passed on includes the status suffix added when the row was filled.
            Name = lst_MS.Rows(e.RowIndex).Cells.Item(0).Value

            frmMain.LoadfrmPlayerDetailsSingle("MS", ID, Name)
        Else
            If lst_MS.CurrentRow IsNot Nothing AndAlso lst_MS.CurrentRow.Index > -1 Then lst_MS.Rows.Item(lst_MS.CurrentRow.Index).Selected = False
        End If
    End Sub

    Private Sub lst_MS_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_MS.CellMouseMove
        ' The hand cursor appears only over the name column.
        If e.ColumnIndex = 0 Then
            Windows.Forms.Cursor.Current = Cursors.Hand
        Else
            Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub lst_MS_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_MS.RowsAdded
        ' Header labels are one-based, so the row at index 0 shows "1".
        lst_MS.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub
End Class
