Option Strict Off
Option Explicit On

''' <summary>
''' The LINQ to SQL context of VELLELOR_Database: one Table(Of T) a mapped table or view. The entity
''' classes stand here and in DataClasses1.designer.vb, tblPartnerKontaktOsoba.designer.vb and
''' vievOsobeKontaktiKontakti.vb.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="VELLELOR_Database")>  _
Partial Public Class LinqToSqlDataContext
	Inherits Global.System.Data.Linq.DataContext
	
	Private Shared mappingSource As Global.System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()
	
	Public Sub New()
		MyBase.New(Global.VELLELOR.Data.My.MySettings.Default.VELLELOR_DatabaseConnectionString, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public ReadOnly Property tbkBiljeskeKontaktis() As Global.System.Data.Linq.Table(Of tbkBiljeskeKontakti)
		Get
			Return Me.GetTable(Of tbkBiljeskeKontakti)
		End Get
	End Property
	
	Public ReadOnly Property tblKontaktis() As Global.System.Data.Linq.Table(Of tblKontakti)
		Get
			Return Me.GetTable(Of tblKontakti)
		End Get
	End Property
	
	Public ReadOnly Property tblOsobeKontaktis() As Global.System.Data.Linq.Table(Of tblOsobeKontakti)
		Get
			Return Me.GetTable(Of tblOsobeKontakti)
		End Get
	End Property
	
	Public ReadOnly Property tblPartnerKontaktOsobas() As Global.System.Data.Linq.Table(Of tblPartnerKontaktOsoba)
		Get
			Return Me.GetTable(Of tblPartnerKontaktOsoba)
		End Get
	End Property
	
	Public ReadOnly Property tblPartners() As Global.System.Data.Linq.Table(Of tblPartner)
		Get
			Return Me.GetTable(Of tblPartner)
		End Get
	End Property
	
	Public ReadOnly Property viewAdresarPartnera1s() As Global.System.Data.Linq.Table(Of viewAdresarPartnera1)
		Get
			Return Me.GetTable(Of viewAdresarPartnera1)
		End Get
	End Property
	
	Public ReadOnly Property viewImenikKontaktOsobas() As Global.System.Data.Linq.Table(Of viewImenikKontaktOsoba)
		Get
			Return Me.GetTable(Of viewImenikKontaktOsoba)
		End Get
	End Property
	
	Public ReadOnly Property viewKontaktis() As Global.System.Data.Linq.Table(Of viewKontakti)
		Get
			Return Me.GetTable(Of viewKontakti)
		End Get
	End Property
	
	Public ReadOnly Property vievOsobeKontaktiKontaktis() As Global.System.Data.Linq.Table(Of vievOsobeKontaktiKontakti)
		Get
			Return Me.GetTable(Of vievOsobeKontaktiKontakti)
		End Get
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblKontakti")>  _
Public Class tblKontakti
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _IDkontakta As Long
	
	Private _NazivProjekta As String
	
	Private _PartnerID As Long
	
	Private _PratiDjelatnikID As Long
	
	Private _KategorijaID As Long
	
	Private _ProgramID As Long
	
	Private _DatumZadnjegKontakta As System.Nullable(Of Date)
	
	Private _DatumSljedecegKontakta As System.Nullable(Of Date)
	
	Private _tblOsobeKontaktis As Global.System.Data.Linq.EntitySet(Of tblOsobeKontakti)
	
	Private _tbkBiljeskeKontaktis As Global.System.Data.Linq.EntitySet(Of tbkBiljeskeKontakti)
	
	Public Sub New()
		MyBase.New
		Me._tblOsobeKontaktis = New Global.System.Data.Linq.EntitySet(Of tblOsobeKontakti)(AddressOf Me.attach_tblOsobeKontaktis, AddressOf Me.detach_tblOsobeKontaktis)
		Me._tbkBiljeskeKontaktis = New Global.System.Data.Linq.EntitySet(Of tbkBiljeskeKontakti)(AddressOf Me.attach_tbkBiljeskeKontaktis, AddressOf Me.detach_tbkBiljeskeKontaktis)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDkontakta", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="BigInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property IDkontakta() As Long
		Get
			Return Me._IDkontakta
		End Get
		Set
			If ((Me._IDkontakta = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._IDkontakta = value
				Me.SendPropertyChanged("IDkontakta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NazivProjekta", DbType:="NVarChar(50)")>  _
	Public Property NazivProjekta() As String
		Get
			Return Me._NazivProjekta
		End Get
		Set
			If (String.Equals(Me._NazivProjekta, value) = false) Then
				Me.SendPropertyChanging
				Me._NazivProjekta = value
				Me.SendPropertyChanged("NazivProjekta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PartnerID", DbType:="BigInt NOT NULL")>  _
	Public Property PartnerID() As Long
		Get
			Return Me._PartnerID
		End Get
		Set
			If ((Me._PartnerID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PartnerID = value
				Me.SendPropertyChanged("PartnerID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PratiDjelatnikID", DbType:="BigInt NOT NULL")>  _
	Public Property PratiDjelatnikID() As Long
		Get
			Return Me._PratiDjelatnikID
		End Get
		Set
			If ((Me._PratiDjelatnikID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._PratiDjelatnikID = value
				Me.SendPropertyChanged("PratiDjelatnikID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KategorijaID", DbType:="BigInt NOT NULL")>  _
	Public Property KategorijaID() As Long
		Get
			Return Me._KategorijaID
		End Get
		Set
			If ((Me._KategorijaID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._KategorijaID = value
				Me.SendPropertyChanged("KategorijaID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ProgramID", DbType:="BigInt NOT NULL")>  _
	Public Property ProgramID() As Long
		Get
			Return Me._ProgramID
		End Get
		Set
			If ((Me._ProgramID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ProgramID = value
				Me.SendPropertyChanged("ProgramID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DatumZadnjegKontakta", DbType:="DateTime")>  _
	Public Property DatumZadnjegKontakta() As System.Nullable(Of Date)
		Get
			Return Me._DatumZadnjegKontakta
		End Get
		Set
			If (Me._DatumZadnjegKontakta.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._DatumZadnjegKontakta = value
				Me.SendPropertyChanged("DatumZadnjegKontakta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DatumSljedecegKontakta", DbType:="DateTime")>  _
	Public Property DatumSljedecegKontakta() As System.Nullable(Of Date)
		Get
			Return Me._DatumSljedecegKontakta
		End Get
		Set
			If (Me._DatumSljedecegKontakta.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._DatumSljedecegKontakta = value
				Me.SendPropertyChanged("DatumSljedecegKontakta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblKontakti_tblOsobeKontakti", Storage:="_tblOsobeKontaktis", ThisKey:="IDkontakta", OtherKey:="IDkontakta")>  _
	Public Property tblOsobeKontaktis() As Global.System.Data.Linq.EntitySet(Of tblOsobeKontakti)
		Get
			Return Me._tblOsobeKontaktis
		End Get
		Set
			Me._tblOsobeKontaktis.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblKontakti_tbkBiljeskeKontakti", Storage:="_tbkBiljeskeKontaktis", ThisKey:="IDkontakta", OtherKey:="ID_kontakta")>  _
	Public Property tbkBiljeskeKontaktis() As Global.System.Data.Linq.EntitySet(Of tbkBiljeskeKontakti)
		Get
			Return Me._tbkBiljeskeKontaktis
		End Get
		Set
			Me._tbkBiljeskeKontaktis.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
				= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent Is Nothing)  _
				= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblOsobeKontaktis(ByVal entity As tblOsobeKontakti)
		Me.SendPropertyChanging
		entity.tblKontakti = Me
	End Sub
	
	Private Sub detach_tblOsobeKontaktis(ByVal entity As tblOsobeKontakti)
		Me.SendPropertyChanging
		entity.tblKontakti = Nothing
	End Sub
	
	Private Sub attach_tbkBiljeskeKontaktis(ByVal entity As tbkBiljeskeKontakti)
		Me.SendPropertyChanging
		entity.tblKontakti = Me
	End Sub
	
	Private Sub detach_tbkBiljeskeKontaktis(ByVal entity As tbkBiljeskeKontakti)
		Me.SendPropertyChanging
		entity.tblKontakti = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblPartner")>  _
Public Class tblPartner
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID_Partner As Long
	
	Private _NazivFirme As String
	
	Private _VlasnikObrta As String
	
	Private _PorezniBroj As String
	
	Private _PostanskiBroj As String
	
	Private _ID_Drzava As Long
	
	Private _ID_Grad As Long
	
	Private _UlicaKbr As String
	
	Private _ID_Djelatnost As Long
	
	Private _DjelatnostDodOpis As String
	
	Private _Dobavljac As System.Nullable(Of Boolean)
	
	Private _Kupac As System.Nullable(Of Boolean)
	
	Private _Obrt As System.Nullable(Of Boolean)
	
	Private _Web As String
	
	Private _Email As String
	
	Private _TelBr1 As String
	
	Private _FaxBr1 As String
	
	Private _Napomena As String
	
	Private _tblPartnerKontaktOsobas As Global.System.Data.Linq.EntitySet(Of tblPartnerKontaktOsoba)
	
	Public Sub New()
		MyBase.New
		Me._tblPartnerKontaktOsobas = New Global.System.Data.Linq.EntitySet(Of tblPartnerKontaktOsoba)(AddressOf Me.attach_tblPartnerKontaktOsobas, AddressOf Me.detach_tblPartnerKontaktOsobas)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Partner", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="BigInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property ID_Partner() As Long
		Get
			Return Me._ID_Partner
		End Get
		Set
			If ((Me._ID_Partner = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_Partner = value
				Me.SendPropertyChanged("ID_Partner")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NazivFirme", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property NazivFirme() As String
		Get
			Return Me._NazivFirme
		End Get
		Set
			If (String.Equals(Me._NazivFirme, value) = false) Then
				Me.SendPropertyChanging
				Me._NazivFirme = value
				Me.SendPropertyChanged("NazivFirme")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_VlasnikObrta", DbType:="NVarChar(50)")>  _
	Public Property VlasnikObrta() As String
		Get
			Return Me._VlasnikObrta
		End Get
		Set
			If (String.Equals(Me._VlasnikObrta, value) = false) Then
				Me.SendPropertyChanging
				Me._VlasnikObrta = value
				Me.SendPropertyChanged("VlasnikObrta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PorezniBroj", DbType:="NVarChar(50)")>  _
	Public Property PorezniBroj() As String
		Get
			Return Me._PorezniBroj
		End Get
		Set
			If (String.Equals(Me._PorezniBroj, value) = false) Then
				Me.SendPropertyChanging
				Me._PorezniBroj = value
				Me.SendPropertyChanged("PorezniBroj")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PostanskiBroj", DbType:="NVarChar(10)")>  _
	Public Property PostanskiBroj() As String
		Get
			Return Me._PostanskiBroj
		End Get
		Set
			If (String.Equals(Me._PostanskiBroj, value) = false) Then
				Me.SendPropertyChanging
				Me._PostanskiBroj = value
				Me.SendPropertyChanged("PostanskiBroj")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Drzava", DbType:="BigInt NOT NULL")>  _
	Public Property ID_Drzava() As Long
		Get
			Return Me._ID_Drzava
		End Get
		Set
			If ((Me._ID_Drzava = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_Drzava = value
				Me.SendPropertyChanged("ID_Drzava")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Grad", DbType:="BigInt NOT NULL")>  _
	Public Property ID_Grad() As Long
		Get
			Return Me._ID_Grad
		End Get
		Set
			If ((Me._ID_Grad = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_Grad = value
				Me.SendPropertyChanged("ID_Grad")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UlicaKbr", DbType:="NVarChar(150)")>  _
	Public Property UlicaKbr() As String
		Get
			Return Me._UlicaKbr
		End Get
		Set
			If (String.Equals(Me._UlicaKbr, value) = false) Then
				Me.SendPropertyChanging
				Me._UlicaKbr = value
				Me.SendPropertyChanged("UlicaKbr")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Djelatnost", DbType:="BigInt NOT NULL")>  _
	Public Property ID_Djelatnost() As Long
		Get
			Return Me._ID_Djelatnost
		End Get
		Set
			If ((Me._ID_Djelatnost = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_Djelatnost = value
				Me.SendPropertyChanged("ID_Djelatnost")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DjelatnostDodOpis", DbType:="NVarChar(150)")>  _
	Public Property DjelatnostDodOpis() As String
		Get
			Return Me._DjelatnostDodOpis
		End Get
		Set
			If (String.Equals(Me._DjelatnostDodOpis, value) = false) Then
				Me.SendPropertyChanging
				Me._DjelatnostDodOpis = value
				Me.SendPropertyChanged("DjelatnostDodOpis")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Dobavljac", DbType:="Bit")>  _
	Public Property Dobavljac() As System.Nullable(Of Boolean)
		Get
			Return Me._Dobavljac
		End Get
		Set
			If (Me._Dobavljac.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Dobavljac = value
				Me.SendPropertyChanged("Dobavljac")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Kupac", DbType:="Bit")>  _
	Public Property Kupac() As System.Nullable(Of Boolean)
		Get
			Return Me._Kupac
		End Get
		Set
			If (Me._Kupac.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Kupac = value
				Me.SendPropertyChanged("Kupac")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Obrt", DbType:="Bit")>  _
	Public Property Obrt() As System.Nullable(Of Boolean)
		Get
			Return Me._Obrt
		End Get
		Set
			If (Me._Obrt.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Obrt = value
				Me.SendPropertyChanged("Obrt")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Web", DbType:="NVarChar(200)")>  _
	Public Property Web() As String
		Get
			Return Me._Web
		End Get
		Set
			If (String.Equals(Me._Web, value) = false) Then
				Me.SendPropertyChanging
				Me._Web = value
				Me.SendPropertyChanged("Web")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Email", DbType:="NVarChar(100)")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			If (String.Equals(Me._Email, value) = false) Then
				Me.SendPropertyChanging
				Me._Email = value
				Me.SendPropertyChanged("Email")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TelBr1", DbType:="NVarChar(50)")>  _
	Public Property TelBr1() As String
		Get
			Return Me._TelBr1
		End Get
		Set
			If (String.Equals(Me._TelBr1, value) = false) Then
				Me.SendPropertyChanging
				Me._TelBr1 = value
				Me.SendPropertyChanged("TelBr1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FaxBr1", DbType:="NVarChar(50)")>  _
	Public Property FaxBr1() As String
		Get
			Return Me._FaxBr1
		End Get
		Set
			If (String.Equals(Me._FaxBr1, value) = false) Then
				Me.SendPropertyChanging
				Me._FaxBr1 = value
				Me.SendPropertyChanged("FaxBr1")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Napomena", DbType:="NVarChar(300)")>  _
	Public Property Napomena() As String
		Get
			Return Me._Napomena
		End Get
		Set
			If (String.Equals(Me._Napomena, value) = false) Then
				Me.SendPropertyChanging
				Me._Napomena = value
				Me.SendPropertyChanged("Napomena")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPartner_tblPartnerKontaktOsoba", Storage:="_tblPartnerKontaktOsobas", ThisKey:="ID_Partner", OtherKey:="ID_Partner")>  _
	Public Property tblPartnerKontaktOsobas() As Global.System.Data.Linq.EntitySet(Of tblPartnerKontaktOsoba)
		Get
			Return Me._tblPartnerKontaktOsobas
		End Get
		Set
			Me._tblPartnerKontaktOsobas.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
				= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Me.PropertyChangedEvent Is Nothing)  _
				= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_tblPartnerKontaktOsobas(ByVal entity As tblPartnerKontaktOsoba)
		Me.SendPropertyChanging
		entity.tblPartner = Me
	End Sub
	
	Private Sub detach_tblPartnerKontaktOsobas(ByVal entity As tblPartnerKontaktOsoba)
		Me.SendPropertyChanging
		entity.tblPartner = Nothing
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.viewKontakti")>  _
Public Class viewKontakti
	
	Private _IDkontakta As Long
	
	Private _NazivProjekta As String
	
	Private _DatumZadnjegKontakta As System.Nullable(Of Date)
	
	Private _DatumSljedecegKontakta As System.Nullable(Of Date)
	
	Private _NazivFirme As String
	
	Private _KategorijaNaziv As String
	
	Private _Djelatnik As String
	
	Private _ProgramNaziv As String
	
	Private _UlicaKbr As String
	
	Private _PostanskiBroj As String
	
	Private _NazivGrada As String
	
	Private _Drzava As String
	
	Private _ProgramID As Long
	
	Private _KategorijaID As Long
	
	Private _PratiDjelatnikID As Long
	
	Private _PartnerID As Long
	
	Private _ID_Drzava As Long
	
	Private _ID_Grad As Long
	
	Private _Napomena As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDkontakta", DbType:="BigInt NOT NULL")>  _
	Public Property IDkontakta() As Long
		Get
			Return Me._IDkontakta
		End Get
		Set
			If ((Me._IDkontakta = value)  _
						= false) Then
				Me._IDkontakta = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NazivProjekta", DbType:="NVarChar(50)")>  _
	Public Property NazivProjekta() As String
		Get
			Return Me._NazivProjekta
		End Get
		Set
			If (String.Equals(Me._NazivProjekta, value) = false) Then
				Me._NazivProjekta = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DatumZadnjegKontakta", DbType:="DateTime")>  _
	Public Property DatumZadnjegKontakta() As System.Nullable(Of Date)
		Get
			Return Me._DatumZadnjegKontakta
		End Get
		Set
			If (Me._DatumZadnjegKontakta.Equals(value) = false) Then
				Me._DatumZadnjegKontakta = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DatumSljedecegKontakta", DbType:="DateTime")>  _
	Public Property DatumSljedecegKontakta() As System.Nullable(Of Date)
		Get
			Return Me._DatumSljedecegKontakta
		End Get
		Set
			If (Me._DatumSljedecegKontakta.Equals(value) = false) Then
				Me._DatumSljedecegKontakta = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NazivFirme", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property NazivFirme() As String
		Get
			Return Me._NazivFirme
		End Get
		Set
			If (String.Equals(Me._NazivFirme, value) = false) Then
				Me._NazivFirme = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KategorijaNaziv", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property KategorijaNaziv() As String
		Get
			Return Me._KategorijaNaziv
		End Get
		Set
			If (String.Equals(Me._KategorijaNaziv, value) = false) Then
				Me._KategorijaNaziv = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Djelatnik", DbType:="NVarChar(201) NOT NULL", CanBeNull:=false)>  _
	Public Property Djelatnik() As String
		Get
			Return Me._Djelatnik
		End Get
		Set
			If (String.Equals(Me._Djelatnik, value) = false) Then
				Me._Djelatnik = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ProgramNaziv", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property ProgramNaziv() As String
		Get
			Return Me._ProgramNaziv
		End Get
		Set
			If (String.Equals(Me._ProgramNaziv, value) = false) Then
				Me._ProgramNaziv = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UlicaKbr", DbType:="NVarChar(150)")>  _
	Public Property UlicaKbr() As String
		Get
			Return Me._UlicaKbr
		End Get
		Set
			If (String.Equals(Me._UlicaKbr, value) = false) Then
				Me._UlicaKbr = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PostanskiBroj", DbType:="NVarChar(10)")>  _
	Public Property PostanskiBroj() As String
		Get
			Return Me._PostanskiBroj
		End Get
		Set
			If (String.Equals(Me._PostanskiBroj, value) = false) Then
				Me._PostanskiBroj = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NazivGrada", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property NazivGrada() As String
		Get
			Return Me._NazivGrada
		End Get
		Set
			If (String.Equals(Me._NazivGrada, value) = false) Then
				Me._NazivGrada = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Drzava", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property Drzava() As String
		Get
			Return Me._Drzava
		End Get
		Set
			If (String.Equals(Me._Drzava, value) = false) Then
				Me._Drzava = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ProgramID", DbType:="BigInt NOT NULL")>  _
	Public Property ProgramID() As Long
		Get
			Return Me._ProgramID
		End Get
		Set
			If ((Me._ProgramID = value)  _
						= false) Then
				Me._ProgramID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KategorijaID", DbType:="BigInt NOT NULL")>  _
	Public Property KategorijaID() As Long
		Get
			Return Me._KategorijaID
		End Get
		Set
			If ((Me._KategorijaID = value)  _
						= false) Then
				Me._KategorijaID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PratiDjelatnikID", DbType:="BigInt NOT NULL")>  _
	Public Property PratiDjelatnikID() As Long
		Get
			Return Me._PratiDjelatnikID
		End Get
		Set
			If ((Me._PratiDjelatnikID = value)  _
						= false) Then
				Me._PratiDjelatnikID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PartnerID", DbType:="BigInt NOT NULL")>  _
	Public Property PartnerID() As Long
		Get
			Return Me._PartnerID
		End Get
		Set
			If ((Me._PartnerID = value)  _
						= false) Then
				Me._PartnerID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Drzava", DbType:="BigInt NOT NULL")>  _
	Public Property ID_Drzava() As Long
		Get
			Return Me._ID_Drzava
		End Get
		Set
			If ((Me._ID_Drzava = value)  _
						= false) Then
				Me._ID_Drzava = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Grad", DbType:="BigInt NOT NULL")>  _
	Public Property ID_Grad() As Long
		Get
			Return Me._ID_Grad
		End Get
		Set
			If ((Me._ID_Grad = value)  _
						= false) Then
				Me._ID_Grad = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Napomena", DbType:="NVarChar(300)")>  _
	Public Property Napomena() As String
		Get
			Return Me._Napomena
		End Get
		Set
			If (String.Equals(Me._Napomena, value) = false) Then
				Me._Napomena = value
			End If
		End Set
	End Property
	
End Class
