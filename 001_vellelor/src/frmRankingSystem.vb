''' <summary>
''' Loads every V_RankSystem record through dbConn and shows them in lst_RankSystem, packing each
''' run of seven consecutive records into one grid row: the first record's Name, then the Point of
''' all seven records in columns 1 to 7.
''' </summary>
Public Class frmRankingSystem

    Private Sub frmRankingSystem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim E_rank As New V_RankSystem
        Dim i As Int32


        ' Emptying the grid first keeps the counter i, which starts at 0, equal to the index of
        ' each newly added row.
        lst_RankSystem.Rows.Clear()
        With E_rank
            .ConnectionString = dbConn

            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()

                i = 0
                ' Each pass reads seven records, so records 0 to 6 fill row 0 and records 7 to 13
                ' fill row 1.
                Do Until .EOF
                    lst_RankSystem.Rows.Add()
                    lst_RankSystem.Rows.Item(i).Height = 21

                    lst_RankSystem.Rows.Item(i).Cells(0).Value = E_rank.Name
                    lst_RankSystem.Rows.Item(i).Cells(1).Value = E_rank.Point
                    .MoveNext()
                    lst_RankSystem.Rows.Item(i).Cells(2).Value = E_rank.Point
                    .MoveNext()
                    lst_RankSystem.Rows.Item(i).Cells(3).Value = E_rank.Point
                    .MoveNext()
                    lst_RankSystem.Rows.Item(i).Cells(4).Value = E_rank.Point
                    .MoveNext()
                    lst_RankSystem.Rows.Item(i).Cells(5).Value = E_rank.Point
                    .MoveNext()
                    lst_RankSystem.Rows.Item(i).Cells(6).Value = E_rank.Point
                    .MoveNext()
                    lst_RankSystem.Rows.Item(i).Cells(7).Value = E_rank.Point

                    i = i + 1

                    .MoveNext()
                Loop
                ' Only reached when records were loaded, so row 0 exists; this clears its default
                ' selection.
                lst_RankSystem.Rows.Item(0).Selected = False

            End If

        End With

    End Sub

End Class
