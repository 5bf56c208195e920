' Declares the designer-held members of the frmKontakti form. These are a typed
' VELLELOR_DatabaseDataSet, and for each of the tblKontakti, tblOsobeKontakti and
' tbkBiljeskeKontakti tables a table adapter, a BindingSource and a BindingNavigator with its own
' toolstrip buttons, plus adapters and binding sources for lookup data. Records move from an
' adapter into the dataset, then through a BindingSource to the controls and navigator bound to
' it. Dispose frees the designer component container before the base form. The class also holds a
' user32 SendMessage import, a drop-shadow style constant, current-record id fields and shared
' Long fields.
Imports PToolTip = Kontrole.ProToolTip.ProToolTip
Imports Kontrole.ProToolTip
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKontakti
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' disposing is False when called from the finalizer, where managed objects must not be
            ' touched. components stays Nothing when the designer created no container-owned
            ' components, so the check avoids a null reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and child controls, so this must run
            ' whichever branch was taken above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Single dataset instance that the adapters declared below fill and that the binding sources
    ''' read from. The field shares its name with its type; in the As clause the name resolves as
    ''' the type.
    ''' </summary>
    Friend WithEvents VELLELOR_DatabaseDataSet As VELLELOR_DatabaseDataSet
    ''' <summary>
    ''' Current position of this BindingSource is the contact record that the navigator and any
    ''' controls bound to it show and edit.
    ''' </summary>
    Friend WithEvents bsKontakti As System.Windows.Forms.BindingSource
    Friend WithEvents adpKontakti As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKontaktiTableAdapter
    ''' <summary>
    ''' A BindingNavigator acts on whatever BindingSource is assigned to it. Its AddNew, Delete and
    ''' Move buttons call that source's matching methods, and the count and position items display
    ''' its Count and Position.
    ''' </summary>
    Friend WithEvents navKontakti As System.Windows.Forms.BindingNavigator
    Friend WithEvents navKontaktiAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKontaktiCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navKontaktiDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKontaktiMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKontaktiMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navKontaktiPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navKontaktiMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKontaktiMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblIDkontakta As System.Windows.Forms.Label
    Friend WithEvents txtIDkontakta As System.Windows.Forms.TextBox
    Friend WithEvents lblNazivProjekta As System.Windows.Forms.Label
    Friend WithEvents cbxNazivProjekta As System.Windows.Forms.ComboBox
    Friend WithEvents lblPartner As System.Windows.Forms.Label
    Friend WithEvents cbxPartner As System.Windows.Forms.ComboBox
    Friend WithEvents lblPratiDjelatnik As System.Windows.Forms.Label
    Friend WithEvents cbxPratiDjelatnik As System.Windows.Forms.ComboBox
    Friend WithEvents lblKategorija As System.Windows.Forms.Label
    Friend WithEvents cbxKategorija As System.Windows.Forms.ComboBox
    Friend WithEvents lblProgram As System.Windows.Forms.Label
    Friend WithEvents cbxProgram As System.Windows.Forms.ComboBox
    Friend WithEvents lblDatumZadnjegKontakta As System.Windows.Forms.Label
    Friend WithEvents dtpDatumZadnjegKontakta As Kontrole.Date1TimePickerEx
    Friend WithEvents lblDatumSljedecegKontakta As System.Windows.Forms.Label
    Friend WithEvents dtpDatumSljedecegKontakta As Kontrole.Date1TimePickerEx
    ''' <summary>
    ''' Second record set, with its own adapter and navigator, so it moves independently of
    ''' bsKontakti unless it is bound through a relation.
    ''' </summary>
    Friend WithEvents bsOsobeKontakti As System.Windows.Forms.BindingSource
    Friend WithEvents adpOsobeKontakti As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblOsobeKontaktiTableAdapter
    Friend WithEvents txtIDpodatka As System.Windows.Forms.TextBox
    Friend WithEvents cbxPartnerKontaktOsoba As System.Windows.Forms.ComboBox
    Friend WithEvents txtNapomena As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Third record set for notes, paired with adpBiljeskeKontakti and navBiljeske in the same way
    ''' as the other two sets.
    ''' </summary>
    Friend WithEvents bsBiljeskeKontakti As System.Windows.Forms.BindingSource
    Friend WithEvents adpBiljeskeKontakti As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tbkBiljeskeKontaktiTableAdapter
    Friend WithEvents lblIDpodatka As System.Windows.Forms.Label
    Friend WithEvents lblPartnerKontaktOsoba As System.Windows.Forms.Label
    Friend WithEvents lblNapomena As System.Windows.Forms.Label
    Friend WithEvents lblID_BiljeskaKontakta As System.Windows.Forms.Label
    Friend WithEvents txtID_BiljeskaKontakta As System.Windows.Forms.TextBox
    Friend WithEvents lblDatumBiljeske As System.Windows.Forms.Label
    Friend WithEvents dtpDatumBiljeske As Kontrole.Date1TimePickerEx
    Friend WithEvents lblBiljeskaKontakta As System.Windows.Forms.Label
    Friend WithEvents txtBiljeskaKontakta As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Binding sources for lookup lists; they hold no edits of their own and only expose rows for
    ''' selection.
    ''' </summary>
    Friend WithEvents bsProgram As System.Windows.Forms.BindingSource
    Friend WithEvents bsKategorija As System.Windows.Forms.BindingSource
    Friend WithEvents bsPartner As System.Windows.Forms.BindingSource
    Friend WithEvents bsPratiDjelatnik As System.Windows.Forms.BindingSource
    Friend WithEvents bsPartnerOsobe As System.Windows.Forms.BindingSource
    Friend WithEvents adpAppUsers As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter
    Friend WithEvents adpProgrami As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter
    Friend WithEvents adpKategorija As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
    Friend WithEvents adpPartner As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerTableAdapter
    ''' <summary>
    ''' An ErrorProvider shows a blinking icon beside a control once SetError gives it a non-empty
    ''' message; an empty message clears it.
    ''' </summary>
    Friend WithEvents KontaktErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents navKontaktiLabel As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Navigator for the notes set; like navKontakti it only affects the BindingSource assigned to
    ''' it.
    ''' </summary>
    Friend WithEvents navBiljeske As System.Windows.Forms.BindingNavigator
    Friend WithEvents navBiljeskeAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents navBiljeskeCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navBiljeskeLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navBiljeskeMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents navBiljeskeMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents navBiljeskeSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navBiljeskePosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents navBiljeskeSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navBiljeskeMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents navBiljeskeMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents navBiljeskeSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navBiljeskeDelete As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Navigator for the persons set, with its own add, delete and move buttons.
    ''' </summary>
    Friend WithEvents navOsobeKontakti As System.Windows.Forms.BindingNavigator
    Friend WithEvents navOsobeKontaktiCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navOsobeKontaktiLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navOsobeKontaktiMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents navOsobeKontaktiMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents navOsobeKontaktiSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navOsobeKontaktiPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents navOsobeKontaktiSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navOsobeKontaktiMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents navOsobeKontaktiMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents navOsobeKontaktiSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navOsobeKontaktiAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents navOsobeKontaktiDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlKontakti As System.Windows.Forms.Panel
    Friend WithEvents pnlBiljeske As System.Windows.Forms.Panel
    Friend WithEvents ListBox2 As Kontrole.List
    Friend WithEvents lbxBiljeske As Kontrole.List
    Friend WithEvents pnlOsobe As System.Windows.Forms.Panel
    Friend WithEvents adpPartnerOsoba As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.tblPartnerKontaktOsobaTableAdapter
    ''' <summary>
    ''' Context menu with an edit item and a new-record item, so one menu can be attached to several
    ''' controls.
    ''' </summary>
    Friend WithEvents Edit_DodajContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoviMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Second ToolTip component; each ToolTip keeps its own texts and timing, so messages set here
    ''' do not overwrite those on ToolTip.
    ''' </summary>
    Friend WithEvents PorukeToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents navKontaktiDatum As System.Windows.Forms.ToolStripButton
    Friend WithEvents ViewKontaktiTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktiTableAdapter
    Friend WithEvents ViewKontaktPartnerListTableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents pnlBiljeskePod As System.Windows.Forms.Panel
    Friend WithEvents pnlOsobePod As System.Windows.Forms.Panel
    Friend WithEvents ReadOnlyComboProvider As ReadOnlyComboProvider
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so form controls may only be touched from
    ''' ProgressChanged or RunWorkerCompleted, which run back on the UI thread.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''' PREUZMANJE POZICIJE PANELA S FORME'''''''''''''''''
    '(obavezno za spremanje i nalaganje pozicije z-index De/Activate)
    Const CS_DROPSHADOW As Int32 = &H20000
    Private _grouppos As e_groupPos
    ''' <summary>
    ''' Ids of the current contact, person and note records, 64-bit Long to match Long key columns.
    ''' They stay 0 until code assigns them, so 0 can mean no record has been chosen yet.
    ''' </summary>
    Dim idKontakt As Long
    Dim idOsoba As Long
    Dim idBiljeska As Long

#Region "Public Dllimport as statuss"

#End Region
    ''' <summary>
    ''' ANSI SendMessageA import. ExactSpelling stops the runtime from searching for A or W suffixed
    ''' names, so the entry point must match exactly. SetLastError lets Marshal.GetLastWin32Error
    ''' report the failure code after a call.
    ''' </summary>
    <DllImport("user32", EntryPoint:="SendMessageA", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
   Private Shared Function SendMessage( _
       ByVal Hwnd As IntPtr, _
       ByVal wMsg As Integer, _
       ByVal wParam As Integer, _
       ByVal lParam As Integer) As Integer
    End Function

#Region "Overrides"

#End Region

    ''' <summary>
    ''' Shared fields belong to the class rather than to one open form. Every instance and any other
    ''' class read and write the same values, and each starts at 0 until assigned.
    ''' </summary>
    Public Shared NovaDrzava As Long
    Public Shared NoviGrad As Long
    Public Shared NovaDjelatnost As Long
    Public Shared NovaKategorija As Long
    Public Shared NoviProgram As Long
    Public Shared NoviPartner As Long
End Class
