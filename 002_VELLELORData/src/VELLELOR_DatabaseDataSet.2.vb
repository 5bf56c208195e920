' Extends the generated partner table so that, while the shared djeluj flag is True, every partner
' ID that is proposed for a column change or present in a newly created row is added once to
' frmPocetna._ID_Partner. Each committed partner row change also stores its action name in a
' setting.
Imports System.Data.SqlClient
Imports System.Data
Imports VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters


Partial Class VELLELOR_DatabaseDataSet

#Region " PARTNER Kategorija "

    Partial Class tblPartnerDataTable

        ''' <summary>
        ''' Read-only view of m_Popunjenost; no setter is declared here.
        ''' </summary>
        Public ReadOnly Property Popunjenost As Boolean
            Get
                Return m_Popunjenost
            End Get
        End Property

        Public ReadOnly Property NoviKontakt As Boolean
            Get
                Return m_NoviKontakt
            End Get
        End Property



        Private Sub tblPartnerDataTable_ColumnChanged(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanged

        End Sub

        Private Sub tblPartnerDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging

            ' Only ID_Partner edits count, and only while djeluj is True; ProposedValue is the
            ' value before the change is committed.
            If e.Column.ColumnName = "ID_Partner" And VELLELOR_DatabaseDataSet.djeluj = True Then
                ' The Contains check prevents duplicates, so proposing 5 twice leaves a single 5
                ' in the list.
                If frmPocetna._ID_Partner.Contains(e.ProposedValue) = False Then
                    frmPocetna._ID_Partner.Add(e.ProposedValue)
                End If
            End If
        End Sub

        Private Sub tblPartnerDataTable_TableNewRow(ByVal sender As System.Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow


            If VELLELOR_DatabaseDataSet.djeluj = True Then
                ' Row(0) is read when the row is first created, so it holds the first column's
                ' default value rather than anything the caller assigns later.
                If frmPocetna._ID_Partner.Contains(e.Row(0)) = False Then
                    frmPocetna._ID_Partner.Add(e.Row(0))
                End If
            End If
        End Sub


        Private Sub tblPartnerDataTable_tblPartnerRowChanged(ByVal sender As System.Object, ByVal e As VELLELOR.Data.VELLELOR_DatabaseDataSet.tblPartnerRowChangeEvent) Handles Me.tblPartnerRowChanged
            ' Setting xxx is overwritten on each change, so it keeps only the latest action, such
            ' as "Add" or "Change".
            My.MySettings.Default.xxx = e.Action.ToString
        End Sub


    End Class

    Partial Class tblPartnerKontaktOsobaDataTable
#End Region


        ''' <summary>
        ''' Public flag that starts as False.
        ''' </summary>
        Public ddjel As Boolean = False


    End Class

End Class
