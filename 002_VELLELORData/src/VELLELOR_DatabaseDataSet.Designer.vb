Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VELLELOR_DatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletbkBiljeskeKontakti As tbkBiljeskeKontaktiDataTable
    
    Private tabletblAppUsers As tblAppUsersDataTable
    
    Private tabletblVELLELOROsnovno As tblVELLELOROsnovnoDataTable
    
    Private tabletblDjelatnost As tblDjelatnostDataTable
    
    Private tabletblDrzava As tblDrzavaDataTable
    
    Private tabletblGrad As tblGradDataTable
    
    Private tabletblKategorijaKontakti As tblKategorijaKontaktiDataTable
    
    Private tabletblKontakti As tblKontaktiDataTable
    
    Private tabletblOsobeKontakti As tblOsobeKontaktiDataTable
    
    Private tabletblPartner As tblPartnerDataTable
    
    Private tabletblPartnerKontaktOsoba As tblPartnerKontaktOsobaDataTable
    
    Private tabletblProgrami As tblProgramiDataTable
    
    Private tabletblUserGroups As tblUserGroupsDataTable
    
    Private tablevievOsobeKontaktiList As vievOsobeKontaktiListDataTable
    
    Private tableVIEW1 As VIEW1DataTable
    
    Private tableviewAdresarKontakOsobePartner As viewAdresarKontakOsobePartnerDataTable
    
    Private tableviewAdresarPartnera As viewAdresarPartneraDataTable
    
    Private tableviewAdresarPartnera1 As viewAdresarPartnera1DataTable
    
    Private tableviewDistinctKontakti As viewDistinctKontaktiDataTable
    
    Private tableviewGradovi As viewGradoviDataTable
    
    Private tableviewKontakti As viewKontaktiDataTable
    
    Private tableviewKontaktiUperiodu1 As viewKontaktiUperiodu1DataTable
    
    Private tableviewKontaktOsobaPartner As viewKontaktOsobaPartnerDataTable
    
    Private tableviewKontaktPartner As viewKontaktPartnerDataTable
    
    Private tableviewKontaktPartnerList As viewKontaktPartnerListDataTable
    
    Private tableviewNeobavljeniKontakti1 As viewNeobavljeniKontakti1DataTable
    
    Private tableviewOsobeKontakti As viewOsobeKontaktiDataTable
    
    Private tableviewOsobePartneriList As viewOsobePartneriListDataTable
    
    Private tableviewPopisKontakata3Biljeske As viewPopisKontakata3BiljeskeDataTable
    
    Private tableviewPopisKontakata3Glavni As viewPopisKontakata3GlavniDataTable
    
    Private tableviewSamoKontekti As viewSamoKontektiDataTable
    
    Private tablevievOsobeKontaktiKontakti As vievOsobeKontaktiKontaktiDataTable
    
    Private tableViewBiljeske As ViewBiljeskeDataTable
    
    Private tableviewImenikKontaktOsoba As viewImenikKontaktOsobaDataTable
    
    Private tabletblLic As tblLicDataTable
    
    Private relationFK_tbkBiljeskeKontakti_tblKontakti As Global.System.Data.DataRelation
    
    Private relationFK_tblGrad_tblDrzava As Global.System.Data.DataRelation
    
    Private relationFK_tblOsobeKontakti_tblKontakti As Global.System.Data.DataRelation
    
    Private relationFK_tblPartner_tblDjelatnost As Global.System.Data.DataRelation
    
    Private relationFK_tblPartnerKontaktOsoba_tblPartner As Global.System.Data.DataRelation
    
    Private relationFK_tblKontakti_tblDjelatnik As Global.System.Data.DataRelation
    
    Private relationFK_tblKontakti_tblKategorijaKontakti As Global.System.Data.DataRelation
    
    Private relationFK_tblKontakti_tblPartner As Global.System.Data.DataRelation
    
    Private relationFK_tblKontakti_zblProgrami As Global.System.Data.DataRelation
    
    Private relationFK_tblPartner_tblDrzava As Global.System.Data.DataRelation
    
    Private relationtblPartner_tblGrad As Global.System.Data.DataRelation
    
    Private relationtbkBiljeskeKontakti_viewKontakti As Global.System.Data.DataRelation
    
    Private relationviewKontakti_tblOsobeKontakti As Global.System.Data.DataRelation
    
    Private relationviewKontakti_ViewBiljeske As Global.System.Data.DataRelation
    
    Private relationtblPartner_tblDrzava As Global.System.Data.DataRelation
    
    Private relationtblPartner_tblDjelatnost As Global.System.Data.DataRelation
    
    Private relationvievOsobeKontaktiKontakti_viewKontakti As Global.System.Data.DataRelation
    
    Private relationtblPartnerKontaktOsoba_viewAdresarPartnera1 As Global.System.Data.DataRelation
    
    Private relationviewAdresarPartnera1_viewKontaktOsobaPartner As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tbkBiljeskeKontakti() As tbkBiljeskeKontaktiDataTable
        Get
            Return Me.tabletbkBiljeskeKontakti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblAppUsers() As tblAppUsersDataTable
        Get
            Return Me.tabletblAppUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblVELLELOROsnovno() As tblVELLELOROsnovnoDataTable
        Get
            Return Me.tabletblVELLELOROsnovno
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblDjelatnost() As tblDjelatnostDataTable
        Get
            Return Me.tabletblDjelatnost
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblDrzava() As tblDrzavaDataTable
        Get
            Return Me.tabletblDrzava
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblGrad() As tblGradDataTable
        Get
            Return Me.tabletblGrad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblKategorijaKontakti() As tblKategorijaKontaktiDataTable
        Get
            Return Me.tabletblKategorijaKontakti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblKontakti() As tblKontaktiDataTable
        Get
            Return Me.tabletblKontakti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblOsobeKontakti() As tblOsobeKontaktiDataTable
        Get
            Return Me.tabletblOsobeKontakti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblPartner() As tblPartnerDataTable
        Get
            Return Me.tabletblPartner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblPartnerKontaktOsoba() As tblPartnerKontaktOsobaDataTable
        Get
            Return Me.tabletblPartnerKontaktOsoba
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblProgrami() As tblProgramiDataTable
        Get
            Return Me.tabletblProgrami
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblUserGroups() As tblUserGroupsDataTable
        Get
            Return Me.tabletblUserGroups
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property vievOsobeKontaktiList() As vievOsobeKontaktiListDataTable
        Get
            Return Me.tablevievOsobeKontaktiList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property VIEW1() As VIEW1DataTable
        Get
            Return Me.tableVIEW1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewAdresarKontakOsobePartner() As viewAdresarKontakOsobePartnerDataTable
        Get
            Return Me.tableviewAdresarKontakOsobePartner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewAdresarPartnera() As viewAdresarPartneraDataTable
        Get
            Return Me.tableviewAdresarPartnera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewAdresarPartnera1() As viewAdresarPartnera1DataTable
        Get
            Return Me.tableviewAdresarPartnera1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewDistinctKontakti() As viewDistinctKontaktiDataTable
        Get
            Return Me.tableviewDistinctKontakti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewGradovi() As viewGradoviDataTable
        Get
            Return Me.tableviewGradovi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewKontakti() As viewKontaktiDataTable
        Get
            Return Me.tableviewKontakti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewKontaktiUperiodu1() As viewKontaktiUperiodu1DataTable
        Get
            Return Me.tableviewKontaktiUperiodu1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewKontaktOsobaPartner() As viewKontaktOsobaPartnerDataTable
        Get
            Return Me.tableviewKontaktOsobaPartner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewKontaktPartner() As viewKontaktPartnerDataTable
        Get
            Return Me.tableviewKontaktPartner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewKontaktPartnerList() As viewKontaktPartnerListDataTable
        Get
            Return Me.tableviewKontaktPartnerList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewNeobavljeniKontakti1() As viewNeobavljeniKontakti1DataTable
        Get
            Return Me.tableviewNeobavljeniKontakti1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewOsobeKontakti() As viewOsobeKontaktiDataTable
        Get
            Return Me.tableviewOsobeKontakti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewOsobePartneriList() As viewOsobePartneriListDataTable
        Get
            Return Me.tableviewOsobePartneriList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewPopisKontakata3Biljeske() As viewPopisKontakata3BiljeskeDataTable
        Get
            Return Me.tableviewPopisKontakata3Biljeske
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewPopisKontakata3Glavni() As viewPopisKontakata3GlavniDataTable
        Get
            Return Me.tableviewPopisKontakata3Glavni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewSamoKontekti() As viewSamoKontektiDataTable
        Get
            Return Me.tableviewSamoKontekti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property vievOsobeKontaktiKontakti() As vievOsobeKontaktiKontaktiDataTable
        Get
            Return Me.tablevievOsobeKontaktiKontakti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ViewBiljeske() As ViewBiljeskeDataTable
        Get
            Return Me.tableViewBiljeske
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property viewImenikKontaktOsoba() As viewImenikKontaktOsobaDataTable
        Get
            Return Me.tableviewImenikKontaktOsoba
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property tblLic() As tblLicDataTable
        Get
            Return Me.tabletblLic
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
End Class
