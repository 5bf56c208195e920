Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "VELLELOR_DatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/VELLELOR_DatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbkBiljeskeKontakti = New tbkBiljeskeKontaktiDataTable()
        MyBase.Tables.Add(Me.tabletbkBiljeskeKontakti)
        Me.tabletblAppUsers = New tblAppUsersDataTable(false)
        MyBase.Tables.Add(Me.tabletblAppUsers)
        Me.tabletblVELLELOROsnovno = New tblVELLELOROsnovnoDataTable()
        MyBase.Tables.Add(Me.tabletblVELLELOROsnovno)
        Me.tabletblDjelatnost = New tblDjelatnostDataTable()
        MyBase.Tables.Add(Me.tabletblDjelatnost)
        Me.tabletblDrzava = New tblDrzavaDataTable(false)
        MyBase.Tables.Add(Me.tabletblDrzava)
        Me.tabletblGrad = New tblGradDataTable()
        MyBase.Tables.Add(Me.tabletblGrad)
        Me.tabletblKategorijaKontakti = New tblKategorijaKontaktiDataTable()
        MyBase.Tables.Add(Me.tabletblKategorijaKontakti)
        Me.tabletblKontakti = New tblKontaktiDataTable()
        MyBase.Tables.Add(Me.tabletblKontakti)
        Me.tabletblOsobeKontakti = New tblOsobeKontaktiDataTable()
        MyBase.Tables.Add(Me.tabletblOsobeKontakti)
        Me.tabletblPartner = New tblPartnerDataTable(false)
        MyBase.Tables.Add(Me.tabletblPartner)
        Me.tabletblPartnerKontaktOsoba = New tblPartnerKontaktOsobaDataTable(false)
        MyBase.Tables.Add(Me.tabletblPartnerKontaktOsoba)
        Me.tabletblProgrami = New tblProgramiDataTable()
        MyBase.Tables.Add(Me.tabletblProgrami)
        Me.tabletblUserGroups = New tblUserGroupsDataTable()
        MyBase.Tables.Add(Me.tabletblUserGroups)
        Me.tablevievOsobeKontaktiList = New vievOsobeKontaktiListDataTable()
        MyBase.Tables.Add(Me.tablevievOsobeKontaktiList)
        Me.tableVIEW1 = New VIEW1DataTable()
        MyBase.Tables.Add(Me.tableVIEW1)
        Me.tableviewAdresarKontakOsobePartner = New viewAdresarKontakOsobePartnerDataTable()
        MyBase.Tables.Add(Me.tableviewAdresarKontakOsobePartner)
        Me.tableviewAdresarPartnera = New viewAdresarPartneraDataTable()
        MyBase.Tables.Add(Me.tableviewAdresarPartnera)
        Me.tableviewAdresarPartnera1 = New viewAdresarPartnera1DataTable(false)
        MyBase.Tables.Add(Me.tableviewAdresarPartnera1)
        Me.tableviewDistinctKontakti = New viewDistinctKontaktiDataTable()
        MyBase.Tables.Add(Me.tableviewDistinctKontakti)
        Me.tableviewGradovi = New viewGradoviDataTable()
        MyBase.Tables.Add(Me.tableviewGradovi)
        Me.tableviewKontakti = New viewKontaktiDataTable()
        MyBase.Tables.Add(Me.tableviewKontakti)
        Me.tableviewKontaktiUperiodu1 = New viewKontaktiUperiodu1DataTable()
        MyBase.Tables.Add(Me.tableviewKontaktiUperiodu1)
        Me.tableviewKontaktOsobaPartner = New viewKontaktOsobaPartnerDataTable(false)
        MyBase.Tables.Add(Me.tableviewKontaktOsobaPartner)
        Me.tableviewKontaktPartner = New viewKontaktPartnerDataTable()
        MyBase.Tables.Add(Me.tableviewKontaktPartner)
        Me.tableviewKontaktPartnerList = New viewKontaktPartnerListDataTable()
        MyBase.Tables.Add(Me.tableviewKontaktPartnerList)
        Me.tableviewNeobavljeniKontakti1 = New viewNeobavljeniKontakti1DataTable()
        MyBase.Tables.Add(Me.tableviewNeobavljeniKontakti1)
        Me.tableviewOsobeKontakti = New viewOsobeKontaktiDataTable()
        MyBase.Tables.Add(Me.tableviewOsobeKontakti)
        Me.tableviewOsobePartneriList = New viewOsobePartneriListDataTable()
        MyBase.Tables.Add(Me.tableviewOsobePartneriList)
        Me.tableviewPopisKontakata3Biljeske = New viewPopisKontakata3BiljeskeDataTable()
        MyBase.Tables.Add(Me.tableviewPopisKontakata3Biljeske)
        Me.tableviewPopisKontakata3Glavni = New viewPopisKontakata3GlavniDataTable()
        MyBase.Tables.Add(Me.tableviewPopisKontakata3Glavni)
        Me.tableviewSamoKontekti = New viewSamoKontektiDataTable()
        MyBase.Tables.Add(Me.tableviewSamoKontekti)
        Me.tablevievOsobeKontaktiKontakti = New vievOsobeKontaktiKontaktiDataTable(false)
        MyBase.Tables.Add(Me.tablevievOsobeKontaktiKontakti)
        Me.tableViewBiljeske = New ViewBiljeskeDataTable()
        MyBase.Tables.Add(Me.tableViewBiljeske)
        Me.tableviewImenikKontaktOsoba = New viewImenikKontaktOsobaDataTable()
        MyBase.Tables.Add(Me.tableviewImenikKontaktOsoba)
        Me.tabletblLic = New tblLicDataTable()
        MyBase.Tables.Add(Me.tabletblLic)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tbkBiljeskeKontakti_tblKontakti", New Global.System.Data.DataColumn() {Me.tabletblKontakti.IDkontaktaColumn}, New Global.System.Data.DataColumn() {Me.tabletbkBiljeskeKontakti.ID_kontaktaColumn})
        Me.tabletbkBiljeskeKontakti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblGrad_tblDrzava", New Global.System.Data.DataColumn() {Me.tabletblDrzava.ID_DrzavaColumn}, New Global.System.Data.DataColumn() {Me.tabletblGrad.ID_DrzavaColumn})
        Me.tabletblGrad.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblOsobeKontakti_tblKontakti", New Global.System.Data.DataColumn() {Me.tabletblKontakti.IDkontaktaColumn}, New Global.System.Data.DataColumn() {Me.tabletblOsobeKontakti.IDkontaktaColumn})
        Me.tabletblOsobeKontakti.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPartner_tblDjelatnost", New Global.System.Data.DataColumn() {Me.tabletblDjelatnost.ID_DjelatnostColumn}, New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_DjelatnostColumn})
        Me.tabletblPartner.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_tblPartnerKontaktOsoba_tblPartner", New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_PartnerColumn}, New Global.System.Data.DataColumn() {Me.tabletblPartnerKontaktOsoba.ID_PartnerColumn})
        Me.tabletblPartnerKontaktOsoba.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_tbkBiljeskeKontakti_tblKontakti = New Global.System.Data.DataRelation("FK_tbkBiljeskeKontakti_tblKontakti", New Global.System.Data.DataColumn() {Me.tabletblKontakti.IDkontaktaColumn}, New Global.System.Data.DataColumn() {Me.tabletbkBiljeskeKontakti.ID_kontaktaColumn}, False)
        Me.Relations.Add(Me.relationFK_tbkBiljeskeKontakti_tblKontakti)
        Me.relationFK_tblGrad_tblDrzava = New Global.System.Data.DataRelation("FK_tblGrad_tblDrzava", New Global.System.Data.DataColumn() {Me.tabletblDrzava.ID_DrzavaColumn}, New Global.System.Data.DataColumn() {Me.tabletblGrad.ID_DrzavaColumn}, False)
        Me.Relations.Add(Me.relationFK_tblGrad_tblDrzava)
        Me.relationFK_tblOsobeKontakti_tblKontakti = New Global.System.Data.DataRelation("FK_tblOsobeKontakti_tblKontakti", New Global.System.Data.DataColumn() {Me.tabletblKontakti.IDkontaktaColumn}, New Global.System.Data.DataColumn() {Me.tabletblOsobeKontakti.IDkontaktaColumn}, False)
        Me.Relations.Add(Me.relationFK_tblOsobeKontakti_tblKontakti)
        Me.relationFK_tblPartner_tblDjelatnost = New Global.System.Data.DataRelation("FK_tblPartner_tblDjelatnost", New Global.System.Data.DataColumn() {Me.tabletblDjelatnost.ID_DjelatnostColumn}, New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_DjelatnostColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPartner_tblDjelatnost)
        Me.relationFK_tblPartnerKontaktOsoba_tblPartner = New Global.System.Data.DataRelation("FK_tblPartnerKontaktOsoba_tblPartner", New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_PartnerColumn}, New Global.System.Data.DataColumn() {Me.tabletblPartnerKontaktOsoba.ID_PartnerColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPartnerKontaktOsoba_tblPartner)
        Me.relationFK_tblKontakti_tblDjelatnik = New Global.System.Data.DataRelation("FK_tblKontakti_tblDjelatnik", New Global.System.Data.DataColumn() {Me.tabletblAppUsers.ID_DjelatnikColumn}, New Global.System.Data.DataColumn() {Me.tabletblKontakti.PratiDjelatnikIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblKontakti_tblDjelatnik)
        Me.relationFK_tblKontakti_tblKategorijaKontakti = New Global.System.Data.DataRelation("FK_tblKontakti_tblKategorijaKontakti", New Global.System.Data.DataColumn() {Me.tabletblKategorijaKontakti.IDkategorijaKontaktiColumn}, New Global.System.Data.DataColumn() {Me.tabletblKontakti.KategorijaIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblKontakti_tblKategorijaKontakti)
        Me.relationFK_tblKontakti_tblPartner = New Global.System.Data.DataRelation("FK_tblKontakti_tblPartner", New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_PartnerColumn}, New Global.System.Data.DataColumn() {Me.tabletblKontakti.PartnerIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblKontakti_tblPartner)
        Me.relationFK_tblKontakti_zblProgrami = New Global.System.Data.DataRelation("FK_tblKontakti_zblProgrami", New Global.System.Data.DataColumn() {Me.tabletblProgrami.IDprogramColumn}, New Global.System.Data.DataColumn() {Me.tabletblKontakti.ProgramIDColumn}, False)
        Me.Relations.Add(Me.relationFK_tblKontakti_zblProgrami)
        Me.relationFK_tblPartner_tblDrzava = New Global.System.Data.DataRelation("FK_tblPartner_tblDrzava", New Global.System.Data.DataColumn() {Me.tabletblDrzava.ID_DrzavaColumn}, New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_DrzavaColumn}, False)
        Me.Relations.Add(Me.relationFK_tblPartner_tblDrzava)
        Me.relationtblPartner_tblGrad = New Global.System.Data.DataRelation("tblPartner_tblGrad", New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_GradColumn}, New Global.System.Data.DataColumn() {Me.tabletblGrad.ID_GradColumn}, False)
        Me.Relations.Add(Me.relationtblPartner_tblGrad)
        Me.relationtbkBiljeskeKontakti_viewKontakti = New Global.System.Data.DataRelation("tbkBiljeskeKontakti_viewKontakti", New Global.System.Data.DataColumn() {Me.tableviewKontakti.IDkontaktaColumn}, New Global.System.Data.DataColumn() {Me.tabletbkBiljeskeKontakti.ID_kontaktaColumn}, False)
        Me.Relations.Add(Me.relationtbkBiljeskeKontakti_viewKontakti)
        Me.relationviewKontakti_tblOsobeKontakti = New Global.System.Data.DataRelation("viewKontakti_tblOsobeKontakti", New Global.System.Data.DataColumn() {Me.tableviewKontakti.IDkontaktaColumn}, New Global.System.Data.DataColumn() {Me.tabletblOsobeKontakti.IDkontaktaColumn}, False)
        Me.Relations.Add(Me.relationviewKontakti_tblOsobeKontakti)
        Me.relationviewKontakti_ViewBiljeske = New Global.System.Data.DataRelation("viewKontakti_ViewBiljeske", New Global.System.Data.DataColumn() {Me.tableviewKontakti.IDkontaktaColumn}, New Global.System.Data.DataColumn() {Me.tableViewBiljeske.ID_kontaktaColumn}, False)
        Me.Relations.Add(Me.relationviewKontakti_ViewBiljeske)
        Me.relationtblPartner_tblDrzava = New Global.System.Data.DataRelation("tblPartner_tblDrzava", New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_DrzavaColumn}, New Global.System.Data.DataColumn() {Me.tabletblDrzava.ID_DrzavaColumn}, False)
        Me.Relations.Add(Me.relationtblPartner_tblDrzava)
        Me.relationtblPartner_tblDjelatnost = New Global.System.Data.DataRelation("tblPartner_tblDjelatnost", New Global.System.Data.DataColumn() {Me.tabletblPartner.ID_DjelatnostColumn}, New Global.System.Data.DataColumn() {Me.tabletblDjelatnost.ID_DjelatnostColumn}, False)
        Me.Relations.Add(Me.relationtblPartner_tblDjelatnost)
        Me.relationvievOsobeKontaktiKontakti_viewKontakti = New Global.System.Data.DataRelation("vievOsobeKontaktiKontakti_viewKontakti", New Global.System.Data.DataColumn() {Me.tableviewKontakti.IDkontaktaColumn}, New Global.System.Data.DataColumn() {Me.tablevievOsobeKontaktiKontakti.IDkontaktaColumn}, False)
        Me.Relations.Add(Me.relationvievOsobeKontaktiKontakti_viewKontakti)
        Me.relationtblPartnerKontaktOsoba_viewAdresarPartnera1 = New Global.System.Data.DataRelation("tblPartnerKontaktOsoba_viewAdresarPartnera1", New Global.System.Data.DataColumn() {Me.tableviewAdresarPartnera1.ID_PartnerColumn}, New Global.System.Data.DataColumn() {Me.tabletblPartnerKontaktOsoba.ID_PartnerColumn}, False)
        Me.Relations.Add(Me.relationtblPartnerKontaktOsoba_viewAdresarPartnera1)
        Me.relationviewAdresarPartnera1_viewKontaktOsobaPartner = New Global.System.Data.DataRelation("viewAdresarPartnera1_viewKontaktOsobaPartner", New Global.System.Data.DataColumn() {Me.tableviewAdresarPartnera1.ID_PartnerColumn}, New Global.System.Data.DataColumn() {Me.tableviewKontaktOsobaPartner.ID_PartnerColumn}, False)
        Me.Relations.Add(Me.relationviewAdresarPartnera1_viewKontaktOsobaPartner)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetbkBiljeskeKontakti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblAppUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblVELLELOROsnovno() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDjelatnost() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDrzava() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblGrad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblKategorijaKontakti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblKontakti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblOsobeKontakti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPartner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPartnerKontaktOsoba() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblProgrami() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblUserGroups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevievOsobeKontaktiList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVIEW1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewAdresarKontakOsobePartner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewAdresarPartnera() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewAdresarPartnera1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewDistinctKontakti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewGradovi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewKontakti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewKontaktiUperiodu1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewKontaktOsobaPartner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewKontaktPartner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewKontaktPartnerList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewNeobavljeniKontakti1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewOsobeKontakti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewOsobePartneriList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewPopisKontakata3Biljeske() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewPopisKontakata3Glavni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewSamoKontekti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevievOsobeKontaktiKontakti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeViewBiljeske() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeviewImenikKontaktOsoba() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLic() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As VELLELOR_DatabaseDataSet = New VELLELOR_DatabaseDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
End Class
