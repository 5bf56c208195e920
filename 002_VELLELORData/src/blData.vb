''' <summary>
''' The data a form shows: LoadData reads the company's basic data (name, address, city, country,
''' phone) from the database's tblVELLELOROsnovno.
''' </summary>
Public Class blData
    Public ReadOnly Osnovno As New VELLELOR_DatabaseDataSet.tblVELLELOROsnovnoDataTable

    Public Sub LoadData()
        Using adapter As New VELLELOR_DatabaseDataSetTableAdapters.tblVELLELOROsnovnoTableAdapter
            adapter.Fill(Osnovno)
        End Using
    End Sub
End Class
