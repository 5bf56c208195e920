' Lists players from the V_WS view in the lst_WS grid and lets the user narrow them by a name
' fragment and a country. On load, the full list is filled and the country combo is built from
' Countries. but_Find rebuilds the grid from a filtered query, and but_ListAll reloads the full
' list. Each row keeps its WSID in the first cell's Tag. Adding a record and double-clicking a row
' use that ID to reselect the row or open its details.
Imports MyGeneration.dOOdads

Public Class FrmListWS
    Private Sub FrmListWS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim clsc As New Countries

        Call LoadWSLists()

        ' The blank entry with ID 0 sits at index 0, and but_Find treats that index as "no country
        ' filter".
        cbo_Country.Items.Add(New ComboBoxItems("", 0))
        With clsc
            .ConnectionString = modGlobalConstants.dbConn
            .Query.AddOrderBy("CountryName", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                Do While Not .EOF
                    cbo_Country.Items.Add(New ComboBoxItems(clsc.CountryName, CType(clsc.CountryID, Integer)))
                    .MoveNext()
                Loop
            End If
        End With
    End Sub

    Private Sub LoadWSLists()
        Dim Qviwws As New V_WS, i As Integer
        ' The grid is cleared first, so each new row's index equals the counter i below.
        lst_WS.Rows.Clear()
        With Qviwws
            .ConnectionString = modGlobalConstants.dbConn
            .Query.AddOrderBy("CountryName", WhereParameter.Dir.ASC)
            .Query.AddOrderBy("PlayerName", WhereParameter.Dir.ASC)
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' Moves the cursor back to the first row before walking the result.
                .Rewind()
                i = 0
                Do While Not .EOF
                    lst_WS.Rows.Add()
                    lst_WS.Rows(i).Height = 21
                    lst_WS.Rows(i).Cells(0).Value = .PlayerName & PlayerStatus(.Injure <> 0, .Retire <> 0)
                    ' The WSID stored here is what but_Add_Click matches against and what the
                    ' double-click handler passes on.
                    lst_WS.Rows(i).Cells(0).Tag = .WSID
                    lst_WS.Rows(i).Cells(1).Value = .CountryName
                    lst_WS.Rows(i).Cells(2).Value = GetSamllFlagIcon(.CountryName)
                    lst_WS.Rows(i).Cells(3).Value = .Control
                    .MoveNext()
                    i = i + 1
                Loop
                ' Clears the selection on the first row so the list opens with nothing
                ' highlighted. This sits inside the RowCount check, so an empty result never
                ' indexes row 0.
                lst_WS.Rows(0).Selected = False
            End If
        End With
    End Sub

    Private Sub but_Find_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_Find.Click
        Dim qviwws As New V_WS
        Dim selectedCountry As New ComboBoxItems
        ' The check only runs when the name is blank and no combo item is chosen. Choosing the
        ' blank entry with no name sets no Where filter, so every row is returned, ordered by
        ' player name.
        If Trim(txt_PlayerName.Text) = "" And cbo_Country.SelectedIndex = -1 Then
            MsgBox("Please enter Player Name or Country", MsgBoxStyle.Information, "Player Lists")
            txt_PlayerName.Focus()
        Else
            lst_WS.Rows.Clear()
            With qviwws
                .ConnectionString = modGlobalConstants.dbConn
                If Trim(txt_PlayerName.Text) <> "" Then
                    ' Wraps the trimmed text for a substring LIKE match; for example, "ann"
                    ' becomes "%ann%".
                    .Where.PlayerName.Value = "%" + Trim(txt_PlayerName.Text) + "%"
                    .Where.PlayerName.Operator = WhereParameter.Operand.Like
                End If
                If cbo_Country.SelectedIndex <> -1 And cbo_Country.SelectedIndex <> 0 Then
                    selectedCountry = CType(cbo_Country.Items(cbo_Country.SelectedIndex), ComboBoxItems)

                    ' The And conjunction is set only when a name condition precedes the country
                    ' condition.
                    If Trim(txt_PlayerName.Text) <> "" Then .Where.CountryID.Conjuction = WhereParameter.Conj.And
                    .Where.CountryID.Value = selectedCountry.ID
                    .Where.CountryID.Operator = WhereParameter.Operand.Equal
                End If
                .Query.AddOrderBy("PlayerName", WhereParameter.Dir.ASC)
                .Query.Load("AND")

                If .RowCount > 0 Then
                    .Rewind()
                    Dim i As Integer = 0
                    Do While Not .EOF
                        lst_WS.Rows.Add()
                        lst_WS.Rows(i).Height = 21
                        lst_WS.Rows(i).Cells(0).Value = .PlayerName & PlayerStatus(.Injure <> 0, .Retire <> 0)
                        lst_WS.Rows(i).Cells(0).Tag = .WSID
                        lst_WS.Rows(i).Cells(1).Value = .CountryName
                        lst_WS.Rows(i).Cells(2).Value = GetSamllFlagIcon(.CountryName)
                        lst_WS.Rows(i).Cells(3).Value = .Control
                        .MoveNext()
                        i = i + 1
                    Loop

                End If
            End With
        End If
    End Sub

    Private Sub but_ListAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_ListAll.Click
        Call LoadWSLists()
    End Sub

    Private Sub but_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Add.Click
        Dim intFind As Integer, i As Integer
        ' A positive return is treated as the new record's WSID; zero or less leaves the grid
        ' untouched.
        intFind = AddWS("Add", 0, 0)
        If intFind > 0 Then
            Call LoadWSLists()
            ' Scans every reloaded row, selecting the one whose Tag equals the returned ID and
            ' scrolling it into view.
            For i = (lst_WS.Rows.Count - 1) To 0 Step -1
                If lst_WS.Rows(i).Cells(0).Tag = intFind Then
                    lst_WS.Rows(i).Selected = True
                    lst_WS.FirstDisplayedScrollingRowIndex = i
                End If
            Next
        End If
    End Sub

    Private Sub lst_WS_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_WS.CellDoubleClick
        ' A RowIndex of -1 is the column header row, so double-clicking the header only clears the
        ' current row's selection.
        If e.RowIndex > -1 Then
            Dim cWS As Integer, cWSName As String
            cWS = CInt(lst_WS.Rows(e.RowIndex).Cells(0).Tag)
            ' This value includes the PlayerStatus suffix appended when the row was built.
            cWSName = CStr(lst_WS.Rows(e.RowIndex).Cells(0).Value)
            My.Forms.frmMain.LoadfrmPlayerDetailsSingle("WS", cWS, cWSName)
        Else
            If lst_WS.CurrentRow IsNot Nothing AndAlso lst_WS.CurrentRow.Index > -1 Then
                lst_WS.Rows(lst_WS.CurrentRow.Index).Selected = False
            End If
        End If
    End Sub

    Private Sub lst_WS_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_WS.CellMouseMove
        ' A hand cursor over the first column marks it as the cell to double-click for details.
        If e.ColumnIndex = 0 Then
            System.Windows.Forms.Cursor.Current = Cursors.Hand
        Else
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub lst_WS_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_WS.RowsAdded
        ' Numbers row headers from one; for example, the row added at index 0 shows "1".
        lst_WS.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub
End Class
