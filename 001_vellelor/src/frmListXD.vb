' Shows XD records from the V_XD view in the lst_XD grid and fills a country combo used to filter
' them. Each grid row keeps its XDID in the Tag of column 0, which is how the add handler finds
' the new row again and how a double-click opens that record's details. Loading, adding and
' searching all clear and rebuild the grid, and the RowsAdded handler numbers each row as it is
' added. Combo index 0 is a blank entry with ID 0 that the search treats as "no country".
Imports MyGeneration

Public Class frmListXD

    Private Sub frmListXD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim countryList As New Countries
        LoadXDLists()
        ' Load Countries
        cbo_Country.Items.Add(New ComboBoxItems("", 0))
        With countryList
            .ConnectionString = dbConn
            ' Sorting by country name keeps the combo alphabetical. Each item carries the
            ' CountryID that the search compares with CountryID1 and CountryID2.
            .Query.AddOrderBy(countryList.ColumnNames.CountryName, dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                Do Until .EOF
                    cbo_Country.Items.Add(New ComboBoxItems(.CountryName, CInt(.CountryID)))
                    .MoveNext()
                Loop
            End If
        End With

    End Sub

    '============================
    ' Load XD lists
    '===========================
    Private Sub LoadXDLists()
        Dim i As Integer
        Dim xd As New V_XD

        ' Rows must be cleared first because the loop writes by index i from 0, and header
        ' numbering restarts at 1.
        lst_XD.Rows.Clear()
        With xd
            .ConnectionString = dbConn
            ' Rows are sorted by the first player's country, then by the first player's name.
            .Query.AddOrderBy(.ColumnNames.CountryName1, dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy(.ColumnNames.PlayerName1, dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                Do Until .EOF
                    lst_XD.Rows.Add()
                    lst_XD.Rows(i).Height = 21
                    ' PlayerStatus appends a status suffix from the injury and retire flags, so
                    ' this cell text is not the bare name. The double-click title reuses this
                    ' text.
                    lst_XD.Rows(i).Cells(0).Value = .PlayerName1 & PlayerStatus(.Injure1, .Retire1)
                    ' The Tag holds XDID, so a row can be matched to its record whatever its text
                    ' says.
                    lst_XD.Rows(i).Cells(0).Tag = .XDID
                    lst_XD.Rows(i).Cells(1).Value = .CountryName1
                    lst_XD.Rows(i).Cells(2).Value = GetSamllFlagIcon(.CountryName1)
                    lst_XD.Rows(i).Cells(3).Value = .PlayerName2 & PlayerStatus(.Injure2, .Retire2)
                    lst_XD.Rows(i).Cells(4).Value = .CountryName2
                    lst_XD.Rows(i).Cells(5).Value = GetSamllFlagIcon(.CountryName2)
                    lst_XD.Rows(i).Cells(6).Value = .Control
                    ' Column 7 gets "X" only when EndParthner is true and stays empty otherwise.
                    If .EndParthner <> False Then lst_XD.Rows(i).Cells(7).Value = "X"
                    .MoveNext()
                    i += 1
                Loop
                ' Clears the selection on row 0 so that no row appears chosen after a reload.
                lst_XD.Rows(0).Selected = False
            End If
        End With
    End Sub

    Private Sub but_ListAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_ListAll.Click
        LoadXDLists()
    End Sub

    Private Sub but_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Add.Click
        Dim xdid As Integer
        Dim i As Integer
        ' A result above 0 is taken as the new record's ID; anything else leaves the grid
        ' untouched.
        xdid = AddXD("Add", 0, 0)
        If xdid > 0 Then
            LoadXDLists()
            ' find xd
            For i = lst_XD.Rows.Count - 1 To 0 Step -1
                If lst_XD.Rows(i).Cells(0).Tag = xdid Then
                    lst_XD.Rows(i).Selected = True
                    lst_XD.FirstDisplayedScrollingRowIndex = i
                End If
            Next
        End If
    End Sub

    Private Sub but_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Find.Click
        Dim xd As New V_XD
        Dim CboItem As New ComboBoxItems
        Dim i As Integer

        ' At least a name or a real country (index above 0) is required; otherwise the search
        ' stops before touching the grid.
        If (Trim(txt_PlayerName.Text) = "") And (cbo_Country.SelectedIndex <= 0) Then
            MsgBox("Please enter Player Name or Country", MsgBoxStyle.Information, "Player Lists")
            txt_PlayerName.Focus()
            Exit Sub
        End If

        lst_XD.Rows.Clear()
        With xd
            .ConnectionString = dbConn
            ' The filter becomes (PlayerName1 LIKE %name% AND CountryID1 = id) OR (PlayerName2
            ' LIKE %name% AND CountryID2 = id). For example, name "an" with country ID 5 matches a
            ' record when either player slot contains "an" and has country 5 in that same slot.
            .Query.OpenParenthesis()
            If Trim(txt_PlayerName.Text) <> "" Then
                .Where.PlayerName1.Value = "%" & Trim(txt_PlayerName.Text) & "%"
                .Where.PlayerName1.Operator = dOOdads.WhereParameter.Operand.Like
            End If

            ' add country
            If (cbo_Country.SelectedIndex <> -1) And (cbo_Country.SelectedIndex <> 0) Then
                CboItem = CType(cbo_Country.Items(cbo_Country.SelectedIndex), ComboBoxItems)
                ' AND is set only when a name condition already opened the group, since otherwise
                ' the country is the group's first condition.
                If Trim(txt_PlayerName.Text) <> "" Then .Where.CountryID1.Conjuction = dOOdads.WhereParameter.Conj.[And]
                .Where.CountryID1.Value = CboItem.ID
                .Where.CountryID1.Operator = dOOdads.WhereParameter.Operand.Equal
            End If
            .Query.CloseParenthesis()

            ' OR
            .Query.AddConjunction(dOOdads.WhereParameter.Conj.[Or])

            .Query.OpenParenthesis()
            If Trim(txt_PlayerName.Text) <> "" Then
                .Where.PlayerName2.Value = "%" & Trim(txt_PlayerName.Text) & "%"
                .Where.PlayerName2.Operator = dOOdads.WhereParameter.Operand.Like
            End If

            ' add country
            If (cbo_Country.SelectedIndex <> -1) And (cbo_Country.SelectedIndex <> 0) Then
                CboItem = CType(cbo_Country.Items(cbo_Country.SelectedIndex), ComboBoxItems)
                If Trim(txt_PlayerName.Text) <> "" Then .Where.CountryID2.Conjuction = dOOdads.WhereParameter.Conj.[And]
                .Where.CountryID2.Value = CboItem.ID
                .Where.CountryID2.Operator = dOOdads.WhereParameter.Operand.Equal
            End If
            .Query.CloseParenthesis()
            ' load
            .Query.AddOrderBy(.ColumnNames.PlayerName1, dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                .Rewind()
                i = 0
                Do Until .EOF
                    lst_XD.Rows.Add()
                    lst_XD.Rows(i).Height = 21
                    lst_XD.Rows(i).Cells(0).Value = .PlayerName1 & PlayerStatus(.Injure1, .Retire1)
                    lst_XD.Rows(i).Cells(0).Tag = .XDID
                    lst_XD.Rows(i).Cells(1).Value = .CountryName1
                    lst_XD.Rows(i).Cells(2).Value = GetSamllFlagIcon(.CountryName1)
                    lst_XD.Rows(i).Cells(3).Value = .PlayerName2 & PlayerStatus(.Injure2, .Retire2)
                    lst_XD.Rows(i).Cells(4).Value = .CountryName2
                    lst_XD.Rows(i).Cells(5).Value = GetSamllFlagIcon(.CountryName2)
                    lst_XD.Rows(i).Cells(6).Value = .Control
                    If .EndParthner <> False Then lst_XD.Rows(i).Cells(7).Value = "X"
                    .MoveNext()
                    i += 1
                Loop
            End If
        End With
    End Sub

    Private Sub lst_XD_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_XD.CellDoubleClick
        ' A row index of -1 means the header row was double-clicked; in that case the current row
        ' is only deselected.
        If e.RowIndex > -1 Then
            Dim xdid As Integer = CInt(lst_XD.Rows(e.RowIndex).Cells(0).Tag)
            ' The title joins both displayed names, status suffixes included.
            Dim Dname As String = lst_XD.Rows(e.RowIndex).Cells(0).Value & " / " & lst_XD.Rows(e.RowIndex).Cells(3).Value
            frmMain.LoadfrmPlayerDetailsDouble("XD", xdid, Dname)
        Else
            If lst_XD.CurrentRow IsNot Nothing AndAlso lst_XD.CurrentRow.Index > -1 Then lst_XD.Rows(lst_XD.CurrentRow.Index).Selected = False
        End If
    End Sub

    Private Sub lst_XD_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_XD.CellMouseMove
        ' The hand cursor marks the two player-name columns.
        If e.ColumnIndex = 0 OrElse e.ColumnIndex = 3 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub lst_XD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_XD.RowsAdded
        ' number rows
        lst_XD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
    End Sub


End Class
