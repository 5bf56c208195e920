Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As VELLELOR_DatabaseDataSet = CType(MyBase.Clone,VELLELOR_DatabaseDataSet)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbkBiljeskeKontakti")) Is Nothing) Then
                MyBase.Tables.Add(New tbkBiljeskeKontaktiDataTable(ds.Tables("tbkBiljeskeKontakti")))
            End If
            If (Not (ds.Tables("tblAppUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblAppUsersDataTable(ds.Tables("tblAppUsers")))
            End If
            If (Not (ds.Tables("tblVELLELOROsnovno")) Is Nothing) Then
                MyBase.Tables.Add(New tblVELLELOROsnovnoDataTable(ds.Tables("tblVELLELOROsnovno")))
            End If
            If (Not (ds.Tables("tblDjelatnost")) Is Nothing) Then
                MyBase.Tables.Add(New tblDjelatnostDataTable(ds.Tables("tblDjelatnost")))
            End If
            If (Not (ds.Tables("tblDrzava")) Is Nothing) Then
                MyBase.Tables.Add(New tblDrzavaDataTable(ds.Tables("tblDrzava")))
            End If
            If (Not (ds.Tables("tblGrad")) Is Nothing) Then
                MyBase.Tables.Add(New tblGradDataTable(ds.Tables("tblGrad")))
            End If
            If (Not (ds.Tables("tblKategorijaKontakti")) Is Nothing) Then
                MyBase.Tables.Add(New tblKategorijaKontaktiDataTable(ds.Tables("tblKategorijaKontakti")))
            End If
            If (Not (ds.Tables("tblKontakti")) Is Nothing) Then
                MyBase.Tables.Add(New tblKontaktiDataTable(ds.Tables("tblKontakti")))
            End If
            If (Not (ds.Tables("tblOsobeKontakti")) Is Nothing) Then
                MyBase.Tables.Add(New tblOsobeKontaktiDataTable(ds.Tables("tblOsobeKontakti")))
            End If
            If (Not (ds.Tables("tblPartner")) Is Nothing) Then
                MyBase.Tables.Add(New tblPartnerDataTable(ds.Tables("tblPartner")))
            End If
            If (Not (ds.Tables("tblPartnerKontaktOsoba")) Is Nothing) Then
                MyBase.Tables.Add(New tblPartnerKontaktOsobaDataTable(ds.Tables("tblPartnerKontaktOsoba")))
            End If
            If (Not (ds.Tables("tblProgrami")) Is Nothing) Then
                MyBase.Tables.Add(New tblProgramiDataTable(ds.Tables("tblProgrami")))
            End If
            If (Not (ds.Tables("tblUserGroups")) Is Nothing) Then
                MyBase.Tables.Add(New tblUserGroupsDataTable(ds.Tables("tblUserGroups")))
            End If
            If (Not (ds.Tables("vievOsobeKontaktiList")) Is Nothing) Then
                MyBase.Tables.Add(New vievOsobeKontaktiListDataTable(ds.Tables("vievOsobeKontaktiList")))
            End If
            If (Not (ds.Tables("VIEW1")) Is Nothing) Then
                MyBase.Tables.Add(New VIEW1DataTable(ds.Tables("VIEW1")))
            End If
            If (Not (ds.Tables("viewAdresarKontakOsobePartner")) Is Nothing) Then
                MyBase.Tables.Add(New viewAdresarKontakOsobePartnerDataTable(ds.Tables("viewAdresarKontakOsobePartner")))
            End If
            If (Not (ds.Tables("viewAdresarPartnera")) Is Nothing) Then
                MyBase.Tables.Add(New viewAdresarPartneraDataTable(ds.Tables("viewAdresarPartnera")))
            End If
            If (Not (ds.Tables("viewAdresarPartnera1")) Is Nothing) Then
                MyBase.Tables.Add(New viewAdresarPartnera1DataTable(ds.Tables("viewAdresarPartnera1")))
            End If
            If (Not (ds.Tables("viewDistinctKontakti")) Is Nothing) Then
                MyBase.Tables.Add(New viewDistinctKontaktiDataTable(ds.Tables("viewDistinctKontakti")))
            End If
            If (Not (ds.Tables("viewGradovi")) Is Nothing) Then
                MyBase.Tables.Add(New viewGradoviDataTable(ds.Tables("viewGradovi")))
            End If
            If (Not (ds.Tables("viewKontakti")) Is Nothing) Then
                MyBase.Tables.Add(New viewKontaktiDataTable(ds.Tables("viewKontakti")))
            End If
            If (Not (ds.Tables("viewKontaktiUperiodu1")) Is Nothing) Then
                MyBase.Tables.Add(New viewKontaktiUperiodu1DataTable(ds.Tables("viewKontaktiUperiodu1")))
            End If
            If (Not (ds.Tables("viewKontaktOsobaPartner")) Is Nothing) Then
                MyBase.Tables.Add(New viewKontaktOsobaPartnerDataTable(ds.Tables("viewKontaktOsobaPartner")))
            End If
            If (Not (ds.Tables("viewKontaktPartner")) Is Nothing) Then
                MyBase.Tables.Add(New viewKontaktPartnerDataTable(ds.Tables("viewKontaktPartner")))
            End If
            If (Not (ds.Tables("viewKontaktPartnerList")) Is Nothing) Then
                MyBase.Tables.Add(New viewKontaktPartnerListDataTable(ds.Tables("viewKontaktPartnerList")))
            End If
            If (Not (ds.Tables("viewNeobavljeniKontakti1")) Is Nothing) Then
                MyBase.Tables.Add(New viewNeobavljeniKontakti1DataTable(ds.Tables("viewNeobavljeniKontakti1")))
            End If
            If (Not (ds.Tables("viewOsobeKontakti")) Is Nothing) Then
                MyBase.Tables.Add(New viewOsobeKontaktiDataTable(ds.Tables("viewOsobeKontakti")))
            End If
            If (Not (ds.Tables("viewOsobePartneriList")) Is Nothing) Then
                MyBase.Tables.Add(New viewOsobePartneriListDataTable(ds.Tables("viewOsobePartneriList")))
            End If
            If (Not (ds.Tables("viewPopisKontakata3Biljeske")) Is Nothing) Then
                MyBase.Tables.Add(New viewPopisKontakata3BiljeskeDataTable(ds.Tables("viewPopisKontakata3Biljeske")))
            End If
            If (Not (ds.Tables("viewPopisKontakata3Glavni")) Is Nothing) Then
                MyBase.Tables.Add(New viewPopisKontakata3GlavniDataTable(ds.Tables("viewPopisKontakata3Glavni")))
            End If
            If (Not (ds.Tables("viewSamoKontekti")) Is Nothing) Then
                MyBase.Tables.Add(New viewSamoKontektiDataTable(ds.Tables("viewSamoKontekti")))
            End If
            If (Not (ds.Tables("vievOsobeKontaktiKontakti")) Is Nothing) Then
                MyBase.Tables.Add(New vievOsobeKontaktiKontaktiDataTable(ds.Tables("vievOsobeKontaktiKontakti")))
            End If
            If (Not (ds.Tables("ViewBiljeske")) Is Nothing) Then
                MyBase.Tables.Add(New ViewBiljeskeDataTable(ds.Tables("ViewBiljeske")))
            End If
            If (Not (ds.Tables("viewImenikKontaktOsoba")) Is Nothing) Then
                MyBase.Tables.Add(New viewImenikKontaktOsobaDataTable(ds.Tables("viewImenikKontaktOsoba")))
            End If
            If (Not (ds.Tables("tblLic")) Is Nothing) Then
                MyBase.Tables.Add(New tblLicDataTable(ds.Tables("tblLic")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletbkBiljeskeKontakti = CType(MyBase.Tables("tbkBiljeskeKontakti"),tbkBiljeskeKontaktiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbkBiljeskeKontakti) Is Nothing) Then
                Me.tabletbkBiljeskeKontakti.InitVars
            End If
        End If
        Me.tabletblAppUsers = CType(MyBase.Tables("tblAppUsers"),tblAppUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblAppUsers) Is Nothing) Then
                Me.tabletblAppUsers.InitVars
            End If
        End If
        Me.tabletblVELLELOROsnovno = CType(MyBase.Tables("tblVELLELOROsnovno"),tblVELLELOROsnovnoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblVELLELOROsnovno) Is Nothing) Then
                Me.tabletblVELLELOROsnovno.InitVars
            End If
        End If
        Me.tabletblDjelatnost = CType(MyBase.Tables("tblDjelatnost"),tblDjelatnostDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDjelatnost) Is Nothing) Then
                Me.tabletblDjelatnost.InitVars
            End If
        End If
        Me.tabletblDrzava = CType(MyBase.Tables("tblDrzava"),tblDrzavaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDrzava) Is Nothing) Then
                Me.tabletblDrzava.InitVars
            End If
        End If
        Me.tabletblGrad = CType(MyBase.Tables("tblGrad"),tblGradDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblGrad) Is Nothing) Then
                Me.tabletblGrad.InitVars
            End If
        End If
        Me.tabletblKategorijaKontakti = CType(MyBase.Tables("tblKategorijaKontakti"),tblKategorijaKontaktiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblKategorijaKontakti) Is Nothing) Then
                Me.tabletblKategorijaKontakti.InitVars
            End If
        End If
        Me.tabletblKontakti = CType(MyBase.Tables("tblKontakti"),tblKontaktiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblKontakti) Is Nothing) Then
                Me.tabletblKontakti.InitVars
            End If
        End If
        Me.tabletblOsobeKontakti = CType(MyBase.Tables("tblOsobeKontakti"),tblOsobeKontaktiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblOsobeKontakti) Is Nothing) Then
                Me.tabletblOsobeKontakti.InitVars
            End If
        End If
        Me.tabletblPartner = CType(MyBase.Tables("tblPartner"),tblPartnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPartner) Is Nothing) Then
                Me.tabletblPartner.InitVars
            End If
        End If
        Me.tabletblPartnerKontaktOsoba = CType(MyBase.Tables("tblPartnerKontaktOsoba"),tblPartnerKontaktOsobaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPartnerKontaktOsoba) Is Nothing) Then
                Me.tabletblPartnerKontaktOsoba.InitVars
            End If
        End If
        Me.tabletblProgrami = CType(MyBase.Tables("tblProgrami"),tblProgramiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProgrami) Is Nothing) Then
                Me.tabletblProgrami.InitVars
            End If
        End If
        Me.tabletblUserGroups = CType(MyBase.Tables("tblUserGroups"),tblUserGroupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblUserGroups) Is Nothing) Then
                Me.tabletblUserGroups.InitVars
            End If
        End If
        Me.tablevievOsobeKontaktiList = CType(MyBase.Tables("vievOsobeKontaktiList"),vievOsobeKontaktiListDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevievOsobeKontaktiList) Is Nothing) Then
                Me.tablevievOsobeKontaktiList.InitVars
            End If
        End If
        Me.tableVIEW1 = CType(MyBase.Tables("VIEW1"),VIEW1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableVIEW1) Is Nothing) Then
                Me.tableVIEW1.InitVars
            End If
        End If
        Me.tableviewAdresarKontakOsobePartner = CType(MyBase.Tables("viewAdresarKontakOsobePartner"),viewAdresarKontakOsobePartnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewAdresarKontakOsobePartner) Is Nothing) Then
                Me.tableviewAdresarKontakOsobePartner.InitVars
            End If
        End If
        Me.tableviewAdresarPartnera = CType(MyBase.Tables("viewAdresarPartnera"),viewAdresarPartneraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewAdresarPartnera) Is Nothing) Then
                Me.tableviewAdresarPartnera.InitVars
            End If
        End If
        Me.tableviewAdresarPartnera1 = CType(MyBase.Tables("viewAdresarPartnera1"),viewAdresarPartnera1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewAdresarPartnera1) Is Nothing) Then
                Me.tableviewAdresarPartnera1.InitVars
            End If
        End If
        Me.tableviewDistinctKontakti = CType(MyBase.Tables("viewDistinctKontakti"),viewDistinctKontaktiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewDistinctKontakti) Is Nothing) Then
                Me.tableviewDistinctKontakti.InitVars
            End If
        End If
        Me.tableviewGradovi = CType(MyBase.Tables("viewGradovi"),viewGradoviDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewGradovi) Is Nothing) Then
                Me.tableviewGradovi.InitVars
            End If
        End If
        Me.tableviewKontakti = CType(MyBase.Tables("viewKontakti"),viewKontaktiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewKontakti) Is Nothing) Then
                Me.tableviewKontakti.InitVars
            End If
        End If
        Me.tableviewKontaktiUperiodu1 = CType(MyBase.Tables("viewKontaktiUperiodu1"),viewKontaktiUperiodu1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewKontaktiUperiodu1) Is Nothing) Then
                Me.tableviewKontaktiUperiodu1.InitVars
            End If
        End If
        Me.tableviewKontaktOsobaPartner = CType(MyBase.Tables("viewKontaktOsobaPartner"),viewKontaktOsobaPartnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewKontaktOsobaPartner) Is Nothing) Then
                Me.tableviewKontaktOsobaPartner.InitVars
            End If
        End If
        Me.tableviewKontaktPartner = CType(MyBase.Tables("viewKontaktPartner"),viewKontaktPartnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewKontaktPartner) Is Nothing) Then
                Me.tableviewKontaktPartner.InitVars
            End If
        End If
        Me.tableviewKontaktPartnerList = CType(MyBase.Tables("viewKontaktPartnerList"),viewKontaktPartnerListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewKontaktPartnerList) Is Nothing) Then
                Me.tableviewKontaktPartnerList.InitVars
            End If
        End If
        Me.tableviewNeobavljeniKontakti1 = CType(MyBase.Tables("viewNeobavljeniKontakti1"),viewNeobavljeniKontakti1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewNeobavljeniKontakti1) Is Nothing) Then
                Me.tableviewNeobavljeniKontakti1.InitVars
            End If
        End If
        Me.tableviewOsobeKontakti = CType(MyBase.Tables("viewOsobeKontakti"),viewOsobeKontaktiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewOsobeKontakti) Is Nothing) Then
                Me.tableviewOsobeKontakti.InitVars
            End If
        End If
        Me.tableviewOsobePartneriList = CType(MyBase.Tables("viewOsobePartneriList"),viewOsobePartneriListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewOsobePartneriList) Is Nothing) Then
                Me.tableviewOsobePartneriList.InitVars
            End If
        End If
        Me.tableviewPopisKontakata3Biljeske = CType(MyBase.Tables("viewPopisKontakata3Biljeske"),viewPopisKontakata3BiljeskeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewPopisKontakata3Biljeske) Is Nothing) Then
                Me.tableviewPopisKontakata3Biljeske.InitVars
            End If
        End If
        Me.tableviewPopisKontakata3Glavni = CType(MyBase.Tables("viewPopisKontakata3Glavni"),viewPopisKontakata3GlavniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewPopisKontakata3Glavni) Is Nothing) Then
                Me.tableviewPopisKontakata3Glavni.InitVars
            End If
        End If
        Me.tableviewSamoKontekti = CType(MyBase.Tables("viewSamoKontekti"),viewSamoKontektiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewSamoKontekti) Is Nothing) Then
                Me.tableviewSamoKontekti.InitVars
            End If
        End If
        Me.tablevievOsobeKontaktiKontakti = CType(MyBase.Tables("vievOsobeKontaktiKontakti"),vievOsobeKontaktiKontaktiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevievOsobeKontaktiKontakti) Is Nothing) Then
                Me.tablevievOsobeKontaktiKontakti.InitVars
            End If
        End If
        Me.tableViewBiljeske = CType(MyBase.Tables("ViewBiljeske"),ViewBiljeskeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewBiljeske) Is Nothing) Then
                Me.tableViewBiljeske.InitVars
            End If
        End If
        Me.tableviewImenikKontaktOsoba = CType(MyBase.Tables("viewImenikKontaktOsoba"),viewImenikKontaktOsobaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableviewImenikKontaktOsoba) Is Nothing) Then
                Me.tableviewImenikKontaktOsoba.InitVars
            End If
        End If
        Me.tabletblLic = CType(MyBase.Tables("tblLic"),tblLicDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLic) Is Nothing) Then
                Me.tabletblLic.InitVars
            End If
        End If
        Me.relationFK_tbkBiljeskeKontakti_tblKontakti = Me.Relations("FK_tbkBiljeskeKontakti_tblKontakti")
        Me.relationFK_tblGrad_tblDrzava = Me.Relations("FK_tblGrad_tblDrzava")
        Me.relationFK_tblOsobeKontakti_tblKontakti = Me.Relations("FK_tblOsobeKontakti_tblKontakti")
        Me.relationFK_tblPartner_tblDjelatnost = Me.Relations("FK_tblPartner_tblDjelatnost")
        Me.relationFK_tblPartnerKontaktOsoba_tblPartner = Me.Relations("FK_tblPartnerKontaktOsoba_tblPartner")
        Me.relationFK_tblKontakti_tblDjelatnik = Me.Relations("FK_tblKontakti_tblDjelatnik")
        Me.relationFK_tblKontakti_tblKategorijaKontakti = Me.Relations("FK_tblKontakti_tblKategorijaKontakti")
        Me.relationFK_tblKontakti_tblPartner = Me.Relations("FK_tblKontakti_tblPartner")
        Me.relationFK_tblKontakti_zblProgrami = Me.Relations("FK_tblKontakti_zblProgrami")
        Me.relationFK_tblPartner_tblDrzava = Me.Relations("FK_tblPartner_tblDrzava")
        Me.relationtblPartner_tblGrad = Me.Relations("tblPartner_tblGrad")
        Me.relationtbkBiljeskeKontakti_viewKontakti = Me.Relations("tbkBiljeskeKontakti_viewKontakti")
        Me.relationviewKontakti_tblOsobeKontakti = Me.Relations("viewKontakti_tblOsobeKontakti")
        Me.relationviewKontakti_ViewBiljeske = Me.Relations("viewKontakti_ViewBiljeske")
        Me.relationtblPartner_tblDrzava = Me.Relations("tblPartner_tblDrzava")
        Me.relationtblPartner_tblDjelatnost = Me.Relations("tblPartner_tblDjelatnost")
        Me.relationvievOsobeKontaktiKontakti_viewKontakti = Me.Relations("vievOsobeKontaktiKontakti_viewKontakti")
        Me.relationtblPartnerKontaktOsoba_viewAdresarPartnera1 = Me.Relations("tblPartnerKontaktOsoba_viewAdresarPartnera1")
        Me.relationviewAdresarPartnera1_viewKontaktOsobaPartner = Me.Relations("viewAdresarPartnera1_viewKontaktOsobaPartner")
    End Sub
    
End Class
