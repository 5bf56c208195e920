' Holds the state of a Windows Forms main form. This covers designer-held controls for a panel of
' partner filters, Win32 cursor functions, user rights, paging counters for contacts and partners,
' and values that filters and lookups leave behind. Many fields are Shared, so all instances of
' the form and any other code in the process use one copy, and a value stays until something
' overwrites it. Fields start at zero, False or Nothing by VB defaults, so code reading them
' before they are set sees those defaults rather than an error.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Net.Sockets
Imports Kontrole
Imports VELLELOR.Tools.Validations
Imports Kontrole.ReportForms
Imports VELLELOR.MultiUser
Imports System.Net.Mail

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The partner filter controls come in groups: each pnlFlt panel pairs one input (check box,
    ''' text box or combo box) with, in all groups but the Obrt one, a Kontrole.ButtonFilter.
    ''' WithEvents lets handlers in this class bind to any of them through Handles clauses.
    ''' </summary>
    Friend WithEvents pnlFilteriPartnera As System.Windows.Forms.Panel
    Friend WithEvents pnlFltKupac As System.Windows.Forms.Panel
    Friend WithEvents FilterKupacCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents btnFilterKupac As Kontrole.ButtonFilter
    Friend WithEvents pnlFltDobavljac As System.Windows.Forms.Panel
    Friend WithEvents FilterDobavljacCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents btnFilterDobavljac As Kontrole.ButtonFilter
    Friend WithEvents pnlFltObrt As System.Windows.Forms.Panel
    Friend WithEvents FilterObrtCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents pnlFltPostBroj As System.Windows.Forms.Panel
    ''' <summary>
    ''' If these two radio buttons share a parent container, WinForms AutoCheck unchecks one when
    ''' the other is checked, so at most one of the two postal-code match modes is selected at a
    ''' time.
    ''' </summary>
    Friend WithEvents rbtExactPartPost As System.Windows.Forms.RadioButton
    Friend WithEvents rbtLikePartPost As System.Windows.Forms.RadioButton
    Friend WithEvents FilterPostanskiBrojPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnFilterPostBroj As Kontrole.ButtonFilter
    Friend WithEvents pnlFltIDGrad As System.Windows.Forms.Panel
    Friend WithEvents FilterGradPComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnFilterGrad As Kontrole.ButtonFilter
    Friend WithEvents pnlFltIDDrzava As System.Windows.Forms.Panel
    Friend WithEvents FilterDrzavaPComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnFilterDrzava As Kontrole.ButtonFilter
    Friend WithEvents pnlFltIDDjelatnost As System.Windows.Forms.Panel
    Friend WithEvents FilterDjelatnostPComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnFilterDjelatnost As Kontrole.ButtonFilter
    Friend WithEvents pnlFltIDPartnera As System.Windows.Forms.Panel
    Friend WithEvents txtFltIDPartnera As System.Windows.Forms.TextBox
    Friend WithEvents btnFilterIDPartnera As Kontrole.ButtonFilter
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents FilteriOstaloPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents FIlteriNazivLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents UgasiSveFiltereButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FiltrirajButtonn As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelDrugi1 As Kontrole.PanelDrugi
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ImenikKontaktosobaMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents navPartner_SearchPrezime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents navPartner_PrezimeStartswith As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents navPartner_PrezimeKonteins As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents navPartner_SearchTvrtka As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents navPartner_TvrtkaKonteins As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents navPartner_TvrtkaStartsWith As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgramuMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pomoc1MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BuyProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IalredyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientKodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

    'Korisnicka prava

    'Cursari
    Private Declare Function LoadCursorFromFile Lib "user32" Alias "LoadCursorFromFileA" (ByVal lpFileName As String) As IntPtr
    ''' <summary>
    ''' SetSystemCursor replaces the system-wide cursor named by id for every running application,
    ''' and Windows destroys the handle passed in. A handle that must be reused or restored later
    ''' therefore has to be passed as a copy, which is what CopyIcon returns.
    ''' </summary>
    Private Declare Function SetSystemCursor Lib "user32" (ByVal hcur As IntPtr, ByVal id As Integer) As Integer
    ''' <summary>
    ''' Returns the handle of the cursor currently shown for the calling thread, or IntPtr.Zero when
    ''' there is none.
    ''' </summary>
    Private Declare Function GetCursor Lib "user32" () As IntPtr
    Private Declare Function CopyIcon Lib "user32" (ByVal hcur As IntPtr) As IntPtr

    ''' <summary>
    ''' These hold cursor values as Long while the API functions above take and return IntPtr.
    ''' Storing a handle here goes through IntPtr.ToInt64, and passing one back needs New
    ''' IntPtr(value).
    ''' </summary>
    Public lngOldCursor As Long
    Public lngNewCursor As Long
    ''' <summary>
    ''' Standard Win32 id of the normal arrow cursor, given as the id argument of SetSystemCursor.
    ''' </summary>
    Private Const OCR_NORMAL As Integer = 32512
    ''' <summary>
    ''' Shared strings stay Nothing until assigned, so a reader must allow for Nothing before the
    ''' first assignment.
    ''' </summary>
    Public Shared OprgVerzija As String
    Public Shared OprgKod As String
    Public Shared OprgAdresa As String
    '***********************************
    'Korisnicka prava, usvajanje, lozinka, itd
    '***********************************

    Private _SviDjelatnik As Integer
    Private _Djelatnikneobavljeni As Integer
    Private _Djelatnikneupisani As Integer
    Private _Djelatnikuperiodu As Integer
    Private _Svi As Integer
    Private _svineobavljeni As Integer
    ''' <summary>
    ''' Declared As Object, so member access on these compiles only with Option Strict Off and is
    ''' resolved at run time.
    ''' </summary>
    Private _DjelatniciNeobavljeni As Object
    Private _DjelatniciNeplanirani As Object
    Private _svineupisani As Integer
    Private _sviuperiodu As Integer

    ''' <summary>
    ''' These rights flags are Shared and start False, so until something sets them every right
    ''' reads as denied, and one assignment changes the answer for all code in the process.
    ''' </summary>
    Private Shared _Administracija As Boolean
    Private Shared _Brisanje As Boolean
    Private Shared _Izmjene As Boolean
    Private Shared _Dodavanje As Boolean
    Private Shared _Pregled As Boolean
    Private Shared _Izvjestaji As Boolean
    Private Shared m_Autorizirano As Boolean
    Private Shared m_UserName As String
    Private Shared m_UserFullName As String
    Private Shared m_UserGroup As String
    Private Shared m_server As Boolean
    ''' <summary>
    ''' m_UserID starts at 0 and m_IDUserGroup at Nothing; being Public Shared, any code can change
    ''' the identity the rest of the process sees.
    ''' </summary>
    Public Shared m_UserID As Long
    Public Shared m_IDUserGroup As String
    'Moguci postojeci tabovi
    'Stvarni tabovi koje je dozvolio korisnik (Ukoliko u nekim tabovima korisnik nema ovlasti za brisanje ili dodavanje a ima za ostalo)
    'Postojeci tabovi kontakta i partnera

    'Settings
    Private m_Odjava As Boolean
    ''' <summary>
    ''' IWin32Window exposes only a window Handle, and this field stays Nothing until assigned.
    ''' </summary>
    Private win As IWin32Window
    Private BlokirajIzmjene As Boolean
    Private partnerdrzavastaro As Long
    ''' <summary>
    ''' A single reference for the whole process; whichever instance was stored here last is the one
    ''' every reader gets.
    ''' </summary>
    Private Shared m_instance As frmPocetna

    'XML
    Public xdd As System.Xml.XmlDataDocument
    ''' <summary>
    ''' An XmlDataDocument keeps its XML view in step with the DataSet it is built over, so edits
    ''' through either side show in the other.
    ''' </summary>
    Public xddChanges As System.Xml.XmlDataDocument
    'Listing Variables for Kontakti
    '********************************************
    Public CurrentRecord As Integer
    Public CurrentPage As Integer
    Public Pages As Integer
    Public m_CountKontakti As Integer
    Public PageOstatak As Integer
    Public NeobavljeniUk As Integer
    Public NeobavljeniDjelatnik As Integer
    Public Neupisani As Integer
    Public NeupisaniDjelatnik As Integer
    Public SlijediKontakata As Integer
    Public SlijediKontakataDjelatnik As Integer
    ''' <summary>
    ''' The Shared contact filter values keep their last setting across form instances. Long fields
    ''' start at 0 and _NazivKontakta at Nothing when nothing has been chosen.
    ''' </summary>
    Public Shared _NazivKontakta As String
    Public Shared _Kategorija As Long
    Public Shared _Program As Long
    Public Shared _Djelatnik As Long
    Public Shared _Partner1 As Long
    Private KontaktiPozicijaPrijeFiltriranja As Long
    Private KontaktiFiltrirani As Boolean
    Private KontaktStaraPozicija As Integer
    Private _ID_GradFilter As Integer
    Private _ID_DrzavaFilter As Integer
    Private TrazilicaStr As String
    '********************************************
    Public CurrentRecordPartner As Integer
    Public CurrentPagePartner As Integer
    Public PagesPartner As Integer
    Public m_CountPartner As Integer
    Public PageOstatakPartner As Integer

    Private zatvori As Boolean
    'Partner Filter Variables
    Private rrk As System.Linq.IQueryable(Of String)
    Public Shared _Obrt As Boolean 'uzima vrijednost iz filtera za bool
    Public Shared _ObrtButton As Boolean 'uzima vrijednost iz filtera za bool ukoliko radiobutoni nisu namješteni
    Public Shared _Kupac As Boolean 'uzima vrijednost iz filtera za bool
    Public Shared _KupacButton As Boolean 'uzima vrijednost iz filtera za bool ukoliko radiobutoni nisu namješteni
    Public Shared _Dobavljac As Boolean 'uzima vrijednost iz filtera za bool
    Public Shared _DobavljacButton As Boolean 'uzima vrijednost iz filtera za bool ukoliko radiobutoni nisu namješteni
    Public Shared _Djelatnost As Long 'uzima vrijednost iz filtera za ComboBox
    Public Shared _Drzava As Long 'uzima vrijednost iz filtera za ComboBox
    Public Shared _Grad As Long 'uzima vrijednost iz filtera za ComboBox
    Public Shared _PostBroj As String 'uzima vrijednost iz filtera za ComboBox
    Private m_PozicijaPrijeFiltriranja As Long
    'Report Filter za Kontakte
    'Selectanje filtera 
    Public frs As Integer
    'Da li je vec filter upaljen
    '**********************************************
    'Listing Variables for Partners
    '**********************************************

    'Partner StariIndex
    Private PartnerStaraPozicija As Integer
    'Kontakti Array 
    ''' <summary>
    ''' One shared slot for the whole process, and the last row stored here keeps its table
    ''' reachable until it is replaced. If that row is deleted, reading its current values throws
    ''' DeletedRowInaccessibleException.
    ''' </summary>
    Public Shared row As DataRow
    ''' <summary>
    ''' These two IDs are instance fields, unlike the Shared IDkontaktaVrati and PartnerListID
    ''' below, so each form keeps its own saved value while the shared ones are one slot for the
    ''' process.
    ''' </summary>
    Private m_IDkontaktaPrijePoziva As Long
    Private strFilt As String
    Private _countsvikontakti As Integer
    Private m_IDPartnerPrijePoziva As Long

    ''' <summary>
    ''' Public Shared, so a value set by one form is visible to every other. It is not cleared by
    ''' itself, so reading it without resetting it first can return an ID or name left from an
    ''' earlier use.
    ''' </summary>
    Public Shared PartnerListID As Long
    Public Shared PartnerListNaziv As String
    Public Shared IDkontaktaVrati As Long
    ''' <summary>
    ''' A separate flag from m_Odjava; both start False, and setting one does not change the other.
    ''' </summary>
    Private m_OdjavaPrivr As Boolean

End Class
