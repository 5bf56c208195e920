Partial Public Class frmPocetna
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPartnerNapomena As System.Windows.Forms.TextBox
    Friend WithEvents navKontaktiMaticni As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents navKontaktiKategorije As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents navKontaktiProgram As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbxPratiDjelatnik As Kontrole.BorderGroup
    Friend WithEvents bsBiljeske As System.Windows.Forms.BindingSource
    Friend WithEvents navBiljeskeEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents navBiljeskeSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navOsobeKontaktiEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents navPartnerKontaktOsobeEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListBox2 As Kontrole.List
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource

    Friend WithEvents gbxProgram As Kontrole.BorderGroup
    Friend WithEvents KategorijeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramiiMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewKontaktitblOsobeKontaktiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents navKontaktiDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents navKontaktiSort As System.Windows.Forms.ToolStripButton
    Friend WithEvents ReadOnlyComboProvider1 As VELLELOR.Data.ReadOnlyComboProvider
    Friend WithEvents dgvDanaDo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents navPartner As System.Windows.Forms.BindingNavigator
    Friend WithEvents navPartner_lblCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navPartnerLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents navPartner_btnMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents navPartner_btnMovePrevius As System.Windows.Forms.ToolStripButton
    Friend WithEvents navPartner_Separator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navPartner_txtPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents navPartner_Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navPartner_btnMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents navPartner_btnMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents navPartner_Separator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navPartnerEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents navPartnerAddNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents navPartnerDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents navPartner_Separator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents navPartner_txtTrazilica As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents navPartner_btnSearch As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents navPartner_cbxReport As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AdresarPartneraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImenikKontaktOsobaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents navPartnerSort As System.Windows.Forms.ToolStripButton
    Friend WithEvents ViewAdresarPartnera1TableAdapter As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewAdresarPartnera1TableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents gbxNazivProjekta As Kontrole.BorderGroup
    Friend WithEvents gbxKategorija As Kontrole.BorderGroup
    Friend WithEvents gbxPartner As Kontrole.BorderGroup
    Friend WithEvents navPartnerKontaktOsobeDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents navBiljeskeDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents navOsobeKontaktiDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents adpViewKontaktOsobaPartner As VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters.viewKontaktOsobaPartnerTableAdapter
End Class
