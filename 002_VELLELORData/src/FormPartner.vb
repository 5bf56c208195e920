' Holds the designer half of a partial Windows Forms class for partners. It disposes the
' designer's component container and declares the form's controls as WithEvents fields, so that
' handlers in the other half of the class can attach to them. These controls include labels,
' panels, tooltips, menus, a table adapter and a binding source. The current record's state lives
' in private Long fields and a position value, while three Shared Long fields are visible to every
' instance of the form. Dispose releases the component container first and then always passes
' control to the base form.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormPartner
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' base form still releases its handle and child controls.
        Try
            ' The container is only disposed when disposing is True, which means an explicit
            ' Dispose call. If the form has no non-visual components, components stays Nothing and
            ' this step is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, methods declared with Handles on them receive their
    ''' events, and assigning a new object to a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents navPartnerKontaktOsobaMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblNazivFirme As System.Windows.Forms.Label
    Friend WithEvents lblVlasnikObrta As System.Windows.Forms.Label
    Friend WithEvents lblPorezniBroj As System.Windows.Forms.Label
    Friend WithEvents lblPostanskiBroj As System.Windows.Forms.Label
    Friend WithEvents lblDrzava As System.Windows.Forms.Label
    Friend WithEvents lblGrad As System.Windows.Forms.Label
    Friend WithEvents lblUlicaKbr As System.Windows.Forms.Label
    Friend WithEvents lblDjelatnost As System.Windows.Forms.Label
    Friend WithEvents lblDjelatnostDodOpis As System.Windows.Forms.Label
    Friend WithEvents lblDobavljac As System.Windows.Forms.Label
    Friend WithEvents lblKupac As System.Windows.Forms.Label
    Friend WithEvents lblObrt As System.Windows.Forms.Label
    Friend WithEvents lblWeb As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblTelBr As System.Windows.Forms.Label
    Friend WithEvents lblFaxBr As System.Windows.Forms.Label
    Friend WithEvents lblNapomena As System.Windows.Forms.Label
    Friend WithEvents lblID_PartnerKontaktOsoba As System.Windows.Forms.Label
    Friend WithEvents lblTitula As System.Windows.Forms.Label
    Friend WithEvents lblIme As System.Windows.Forms.Label
    Friend WithEvents lblPrezime As System.Windows.Forms.Label
    Friend WithEvents lblPolozaj As System.Windows.Forms.Label
    Friend WithEvents lblEmailOsobe As System.Windows.Forms.Label
    Friend WithEvents lblTelBrOsobe As System.Windows.Forms.Label
    Friend WithEvents lblGSMBr As System.Windows.Forms.Label
    Friend WithEvents lblFaxOsobe As System.Windows.Forms.Label
    Friend WithEvents lblAktivna As System.Windows.Forms.Label
    Friend WithEvents lblNapomenaOsobe As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PorukeToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Edit_DodajContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoviMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents DržavaGradToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DjelatnostiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The form holds a typed table adapter from the data project, so it can fill and update that
    ''' view's data directly.
    ''' </summary>
    Friend WithEvents ViewKontaktPartnerListTableAdapter1 As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktPartnerListTableAdapter
    Friend WithEvents pnlOsobe As System.Windows.Forms.Panel
    Friend WithEvents pnlPartner As System.Windows.Forms.Panel
    Friend WithEvents ErrorProviderPartner As System.Windows.Forms.ErrorProvider
    Friend WithEvents ReadOnlyComboProvider1 As VELLELOR.Data.ReadOnlyComboProvider
    Friend WithEvents navPartnerKontaktOsobaLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As Kontrole.ButtonFilter
    Friend WithEvents btnCancel As Kontrole.ButtonFilter
    Friend WithEvents navPartnerlabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents FKtblPartnerKontaktOsobatblPartnerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' There is no As clause here, so the constant takes the Integer type of its hex literal.
    ''' </summary>
    Private Const CS_DROPSHADOW = &H20000 'bez ovog bi na XP bio crn okvir oko forme

    ''' <summary>
    ''' This field is private, so only this class can reach the status strip or handle its events
    ''' through it.
    ''' </summary>
    Private WithEvents statuss As StatusStrip

#Region "Deklaracije"

    ''' <summary>
    ''' Holds a value of the e_groupPos type. Like the two Long ID fields that follow, it starts at
    ''' its default of zero until the code assigns it.
    ''' </summary>
    Dim _grouppos As e_groupPos
    Dim _IDPartner As Long
    Dim _IDPartnerKontaktOsoba As Long
    ''' <summary>
    ''' These three fields are Shared, so the application holds one value for each of them. Any form
    ''' instance or other code can read or overwrite it, and each starts at 0.
    ''' </summary>
    Public Shared NovaDrzava As Long
    Public Shared NoviGrad As Long
    Public Shared NovaDjelatnost As Long

#End Region

End Class
