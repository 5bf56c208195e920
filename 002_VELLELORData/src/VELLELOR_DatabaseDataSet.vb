' Collects IDpodatka values from contact rows into frmPocetna._IDpodatka, adding each value once,
' while the shared djeluj flag is True; it also declares fields on the partner table.
Option Strict Off
Option Explicit On

Partial Class VELLELOR_DatabaseDataSet
    Partial Public Class tblOsobeKontaktiDataTable

        Private Sub tblOsobeKontaktiDataTable_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = "IDpodatka" And VELLELOR_DatabaseDataSet.djeluj = True) Then
                ' Option Strict Off lets the Boolean from Contains be compared with 0; False
                ' equals 0, so only values not yet listed are added.
                If (frmPocetna._IDpodatka.Contains(e.ProposedValue) = 0) Then
                    frmPocetna._IDpodatka.Add(e.ProposedValue)
                End If
            End If

        End Sub

        Private Sub tblOsobeKontaktiDataTable_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow
            If (VELLELOR_DatabaseDataSet.djeluj = True) Then
                ' e.Row(0) is the row's first column at the moment the row is created, before any
                ' later edits.
                If (frmPocetna._IDpodatka.Contains(e.Row(0)) = 0) Then
                    frmPocetna._IDpodatka.Add(e.Row(0))
                End If
            End If
        End Sub

    End Class
    Partial Public Class tblPartnerDataTable

        Private m_Popunjenost As Boolean = True
        Private m_NoviKontakt As Boolean
        Public ddjel As Boolean = False
    End Class
End Class
