Imports System.Data
Imports System.Data.SqlClient

Public Class DataSetDistinct
#Region "Class level"
    Public ds As DataSet
#End Region
#Region "классы CTOR"
    Public Sub New(ByVal DataSet As DataSet)
        ds = DataSet
    End Sub
    Public Sub New()
        ds = Nothing
    End Sub
#End Region
#Region "DEFINE equal"

    Public Function SelectDistinct(ByVal TableName As String, ByVal SourceTable As DataTable, ByVal FieldName As String) As DataTable
        Dim t As DataTable

        t = New DataTable(TableName)
        t.Columns.Add(FieldName, SourceTable.Columns(FieldName).DataType)
        Dim lastValue As Object = Nothing
        For Each r As DataRow In SourceTable.Select("", FieldName)
            If lastValue Is Nothing OrElse Not ColumnEqual(lastValue, r(FieldName)) Then
                lastValue = r(FieldName)
                t.Rows.Add(New Object() {lastValue})
            End If
        Next
        If Not ds Is Nothing Then ds.Tables.Add(t)
        Return t
    End Function
#End Region
#Region "syncro equal"

    Private Function ColumnEqual(ByVal A As Object, ByVal B As Object) As Boolean

        ' Compares two values to see if they are equal. Also compares DBNULL.Value.
        ' NOTE: If your DataTable contains object fields, you must extend this
        ' function to handle them in a meaningful way if you intend to group on them.

        If A Is DBNull.Value And B Is DBNull.Value Then ' Both are DBNull.Value
            Return True
        End If
        If A Is DBNull.Value Or B Is DBNull.Value Then ' Only one is DBNull.Value
            Return False
        End If
        Return (A.Equals(B))  ' Value type standard comparison
    End Function

#End Region


End Class
