''' <summary>
''' Shows a grid with two players per row, read from the V_MD view, and lets the user reload all
''' rows, search by player name and/or country, add an entry, or double-click a row to open its
''' details. LoadMDLists and but_Find_Click fill lst_MD with the same column layout. Each row keeps
''' its MDID in the Tag of cell 0, which the add handler uses to reselect the new row and the
''' double-click handler passes on. The country combo starts with a blank item (ID 0) that the
''' search treats as "no country".
''' </summary>
Public Class frmListMD

    Private Sub frmListMD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim aCountries As New Countries

        LoadMDLists()

        'Country
        cbo_Country.Items.Add(New ComboBoxItems("", 0))

        ' The blank item above sits at index 0, so real countries start at index 1, sorted by
        ' name.
        With aCountries

            .ConnectionString = dbConn
            .Query.AddOrderBy("CountryName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()

            'Countries List
            If .RowCount > 0 Then
                While Not .EOF
                    cbo_Country.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                    .MoveNext()
                End While
            End If

        End With
        
        aCountries = Nothing

    End Sub
    'Load MD List
    Private Sub LoadMDLists()

        Dim aMD As New V_MD
        Dim intCount As Integer

        ' Clearing first means each new row's index equals intCount, and RowsAdded renumbers
        ' headers from 1.
        lst_MD.Rows.Clear()

        With aMD
            .ConnectionString = dbConn
            ' Rows are grouped by the first player's country, then by the first player's name
            ' within each country.
            .Query.AddOrderBy("CountryName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("PlayerName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()

            If .RowCount > 0 Then
                .Rewind()
                intCount = 0

                While Not .EOF
                    'Add Empty row
                    lst_MD.Rows.Add()
                    ' Rows.Add appends one row to the emptied grid, so the third record (intCount
                    ' = 2) fills Rows(2).
                    lst_MD.Rows(intCount).Height = 21

                    lst_MD.Rows(intCount).Cells(0).Value = .PlayerName & PlayerStatus(.Injure, .Retire) 'Player Name
                    ' Later handlers read this Tag as the row's ID, so it must stay on cell 0.
                    lst_MD.Rows(intCount).Cells(0).Tag = .MDID
                    lst_MD.Rows(intCount).Cells(1).Value = .CountryName 'Country
                    lst_MD.Rows(intCount).Cells(2).Value = GetSamllFlagIcon(.CountryName) 'Flag
                    lst_MD.Rows(intCount).Cells(3).Value = .PlayerName_1 & PlayerStatus(.Injure_1, .Retire_1) 'Player Name
                    lst_MD.Rows(intCount).Cells(4).Value = .CountryName_1 'Country
                    lst_MD.Rows(intCount).Cells(5).Value = GetSamllFlagIcon(.CountryName_1) 'Flag
                    lst_MD.Rows(intCount).Cells(6).Value = .Control 'Control
                    ' Cell 7 stays empty when EndParthner is 0, so only rows with a nonzero value
                    ' show the mark.
                    If .EndParthner <> 0 Then lst_MD.Rows(intCount).Cells(7).Value = "X" 'Split

                    .MoveNext()

                    intCount += 1

                End While

                ' Rows(0) exists here because RowCount > 0 guarantees at least one added row; this
                ' clears the default first-row highlight.
                lst_MD.Rows(0).Selected = False

            End If

        End With

        aMD = Nothing

    End Sub
    'ListAll
    Private Sub but_ListAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_ListAll.Click

        LoadMDLists()

    End Sub
    'Add
    Private Sub but_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Add.Click

        Dim intPlayerID As Integer
        Dim intRow As Integer

        ' Only a positive return reloads the list; zero or negative leaves the grid as it was.
        intPlayerID = AddMD("Add", 0, 0)

        If intPlayerID > 0 Then

            LoadMDLists()

            ' The loop does not stop at a match, so if several rows carry the ID, the one with the
            ' lowest index is the last selected and sets the scroll position.
            For intRow = lst_MD.Rows.Count - 1 To 0 Step -1
                If lst_MD.Rows(intRow).Cells(0).Tag = intPlayerID Then
                    lst_MD.Rows(intRow).Selected = True
                    lst_MD.FirstDisplayedScrollingRowIndex = intRow
                End If
            Next

        End If

    End Sub
    'FindMD
    Private Sub but_Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Find.Click

        Dim aMD As New V_MD
        Dim aCombo As New ComboBoxItems
        Dim intCount As Integer

        ' Index -1 means nothing is picked in the combo. Index 0 is the blank entry, so choosing
        ' it counts as no country here and adds no country filter below.
        If Trim(txt_PlayerName.Text) = "" And cbo_Country.SelectedIndex <= 0 Then
            MsgBox("Please enter Player Name or Country", MsgBoxStyle.Information, "Player Lists")
            txt_PlayerName.Focus()
            Exit Sub
        End If

        lst_MD.Rows.Clear()

        With aMD

            .ConnectionString = dbConn

            ' Builds (PlayerName LIKE AND CountryID) OR (PlayerName_1 LIKE AND CountryID_1), so a
            ' match on either player of the row counts. For "ann" and country ID 5 this gives
            ' (PlayerName LIKE '%ann%' AND CountryID = 5) OR (PlayerName_1 LIKE '%ann%' AND
            ' CountryID_1 = 5).
            .Query.OpenParenthesis()

            If Trim(txt_PlayerName.Text) <> "" Then
                ' The wildcards on both sides make this a "contains" match on the trimmed text.
                .Where.PlayerName.Value = "%" & Trim(txt_PlayerName.Text) & "%"
                .Where.PlayerName.Operator = MyGeneration.dOOdads.WhereParameter.Operand.[Like]
            End If

            If cbo_Country.SelectedIndex <> -1 And cbo_Country.SelectedIndex <> 0 Then

                aCombo = cbo_Country.Items(cbo_Country.SelectedIndex)
                If Trim(txt_PlayerName.Text) <> "" Then
                    ' And is only needed when the name condition precedes the country condition
                    ' inside the group.
                    .Where.CountryID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.[And]
                End If
                .Where.CountryID.Value = aCombo.ID
                .Where.CountryID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            End If

            .Query.CloseParenthesis()
            .Query.AddConjunction(MyGeneration.dOOdads.WhereParameter.Conj.[Or])

            .Query.OpenParenthesis()

            If Trim(txt_PlayerName.Text) <> "" Then
                .Where.PlayerName_1.Value = "%" & Trim(txt_PlayerName.Text) & "%"
                .Where.PlayerName_1.Operator = MyGeneration.dOOdads.WhereParameter.Operand.[Like]
            End If

            If cbo_Country.SelectedIndex <> -1 And cbo_Country.SelectedIndex <> 0 Then

                aCombo = cbo_Country.Items(cbo_Country.SelectedIndex)
                If Trim(txt_PlayerName.Text) <> "" Then
                    .Where.CountryID_1.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.[And]
                End If
                .Where.CountryID_1.Value = aCombo.ID
                .Where.CountryID_1.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            End If

            .Query.CloseParenthesis()

            ' Search results are ordered by the first player's name only, unlike the full list,
            ' which sorts by country first.
            .Query.AddOrderBy("PlayerName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)

            .Query.Load()

            If .RowCount > 0 Then

                .Rewind()
                intCount = 0

                ' This fill must match LoadMDLists column by column; a layout change has to be
                ' made in both places.
                While Not .EOF
                    'Add Empty row
                    lst_MD.Rows.Add()
                    lst_MD.Rows(intCount).Height = 21

                    lst_MD.Rows(intCount).Cells(0).Value = .PlayerName & PlayerStatus(.Injure, .Retire) 'Player Name
                    lst_MD.Rows(intCount).Cells(0).Tag = .MDID
                    lst_MD.Rows(intCount).Cells(1).Value = .CountryName 'Country
                    lst_MD.Rows(intCount).Cells(2).Value = GetSamllFlagIcon(.CountryName) 'Flag
                    lst_MD.Rows(intCount).Cells(3).Value = .PlayerName_1 & PlayerStatus(.Injure_1, .Retire_1) 'Player Name
                    lst_MD.Rows(intCount).Cells(4).Value = .CountryName_1 'Country
                    lst_MD.Rows(intCount).Cells(5).Value = GetSamllFlagIcon(.CountryName_1) 'Flag
                    lst_MD.Rows(intCount).Cells(6).Value = .Control 'Control
                    If .EndParthner <> 0 Then lst_MD.Rows(intCount).Cells(7).Value = "X" 'Split

                    .MoveNext()

                    intCount += 1

                End While

            End If

        End With

        aMD = Nothing

    End Sub

    Private Sub lst_MD_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles lst_MD.CellDoubleClick

        Dim intMDID As Integer
        Dim strMDName As String

        ' RowIndex -1 is the column header; double-clicking there only drops the current row's
        ' highlight.
        If e.RowIndex > -1 Then
            intMDID = lst_MD.Rows(e.RowIndex).Cells(0).Tag
            ' The label uses the displayed cell text, so it includes whatever PlayerStatus
            ' appended to each name.
            strMDName = lst_MD.Rows(e.RowIndex).Cells(0).Value & " / " & lst_MD.Rows(e.RowIndex).Cells(3).Value
            'frmPlayerDetails
            My.Forms.frmMain.LoadfrmPlayerDetailsDouble("MD", intMDID, strMDName)
        Else
            If lst_MD.CurrentRow IsNot Nothing AndAlso lst_MD.CurrentRow.Index > -1 Then lst_MD.Rows(lst_MD.CurrentRow.Index).Selected = False
        End If

    End Sub

    Private Sub lst_MD_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles lst_MD.CellMouseMove

        ' Columns 0 and 3 hold the two player names, the cells whose double-click opens details.
        If e.ColumnIndex = 0 OrElse e.ColumnIndex = 3 Then
            Cursor.Current = Cursors.Hand
        Else
            Cursor.Current = Cursors.Default
        End If

    End Sub

    Private Sub lst_MD_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles lst_MD.RowsAdded

        ' Header numbers are 1-based: the row at index 0 shows "1", and the event fires for each
        ' row the fill loops add.
        Me.lst_MD.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString

    End Sub

End Class
