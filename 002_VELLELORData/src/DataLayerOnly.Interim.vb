' INTERIM build scaffold, not part of the program: while the rest of 002 cannot compile yet, the
' data-layer-only build (VELLELORData.vbproj, ItemGroup "data layer") needs the shared ID lists that
' the DataSet's event handlers fill. They stand for real in frmPocetna.2.vb. Delete this file when
' the vbproj compiles the whole of 002.
Partial Public Class frmPocetna
    Public Shared _ID_Djelatnost As New ArrayList()
    Public Shared _ID_Drzava As New ArrayList()
    Public Shared _ID_Grad As New ArrayList()
    Public Shared _IDprogram As New ArrayList()
    Public Shared _IDkategorijaKontakti As New ArrayList()
    Public Shared _ID_BiljeskaKontakata As New ArrayList()
    Public Shared _IDkontakta As New ArrayList()
    Public Shared _IDpodatka As New ArrayList()
    Public Shared _ID_Partner As New ArrayList()
    Public Shared _ID_PartnerKontaktOsoba As New ArrayList()
End Class
