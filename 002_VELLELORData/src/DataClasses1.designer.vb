
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.viewAdresarPartnera1")>  _
Public Class viewAdresarPartnera1
	
	Private _ID_Partner As Long
	
	Private _NazivFirme As String
	
	Private _UlicaKbr As String
	
	Private _PostanskiBroj As String
	
	Private _ID_Drzava As Long
	
	Private _Drzava As String
	
	Private _ID_Grad As Long
	
	Private _NazivGrada As String
	
	Private _Dobavljac As System.Nullable(Of Boolean)
	
	Private _Kupac As System.Nullable(Of Boolean)
	
	Private _Obrt As System.Nullable(Of Boolean)
	
	Private _ID_Djelatnost As Long
	
	Private _PozivniBroj As String
	
	Private _PozivniGrad As String
	
	Private _PorezniBroj As String
	
	Private _VlasnikObrta As String
	
	Private _DjelatnostDodOpis As String
	
	Private _Web As String
	
	Private _Email As String
	
	Private _TelBr1 As String
	
	Private _FaxBr1 As String
	
	Private _Napomena As String
	
	Private _NazivDjelatnosti As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Partner", DbType:="BigInt NOT NULL")>  _
	Public Property ID_Partner() As Long
		Get
			Return Me._ID_Partner
		End Get
		Set
			If ((Me._ID_Partner = value)  _
						= false) Then
				Me._ID_Partner = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Dobavljac", DbType:="Bit")>  _
	Public Property Dobavljac() As System.Nullable(Of Boolean)
		Get
			Return Me._Dobavljac
		End Get
		Set
			If (Me._Dobavljac.Equals(value) = false) Then
				Me._Dobavljac = value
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
				Me._Kupac = value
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
				Me._Obrt = value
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
				Me._ID_Djelatnost = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PozivniBroj", DbType:="NVarChar(4)")>  _
	Public Property PozivniBroj() As String
		Get
			Return Me._PozivniBroj
		End Get
		Set
			If (String.Equals(Me._PozivniBroj, value) = false) Then
				Me._PozivniBroj = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PozivniGrad", DbType:="NVarChar(5)")>  _
	Public Property PozivniGrad() As String
		Get
			Return Me._PozivniGrad
		End Get
		Set
			If (String.Equals(Me._PozivniGrad, value) = false) Then
				Me._PozivniGrad = value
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
				Me._PorezniBroj = value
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
				Me._VlasnikObrta = value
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
				Me._DjelatnostDodOpis = value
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
				Me._Web = value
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
				Me._Email = value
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
				Me._TelBr1 = value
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
				Me._FaxBr1 = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NazivDjelatnosti", DbType:="NVarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property NazivDjelatnosti() As String
		Get
			Return Me._NazivDjelatnosti
		End Get
		Set
			If (String.Equals(Me._NazivDjelatnosti, value) = false) Then
				Me._NazivDjelatnosti = value
			End If
		End Set
	End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblOsobeKontakti")>  _
Public Class tblOsobeKontakti
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _IDpodatka As Long
	
	Private _IDkontakta As Long
	
	Private _ID_PartnerKontaktOsoba As Long
	
	Private _Napomena As String
	
	Private _tblKontakti As Global.System.Data.Linq.EntityRef(Of tblKontakti)
	
	Public Sub New()
		MyBase.New
		Me._tblKontakti = New Global.System.Data.Linq.EntityRef(Of tblKontakti)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDpodatka", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="BigInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property IDpodatka() As Long
		Get
			Return Me._IDpodatka
		End Get
		Set
			If ((Me._IDpodatka = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._IDpodatka = value
				Me.SendPropertyChanged("IDpodatka")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDkontakta", DbType:="BigInt NOT NULL")>  _
	Public Property IDkontakta() As Long
		Get
			Return Me._IDkontakta
		End Get
		Set
			If ((Me._IDkontakta = value)  _
						= false) Then
				If Me._tblKontakti.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._IDkontakta = value
				Me.SendPropertyChanged("IDkontakta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_PartnerKontaktOsoba", DbType:="BigInt NOT NULL")>  _
	Public Property ID_PartnerKontaktOsoba() As Long
		Get
			Return Me._ID_PartnerKontaktOsoba
		End Get
		Set
			If ((Me._ID_PartnerKontaktOsoba = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_PartnerKontaktOsoba = value
				Me.SendPropertyChanged("ID_PartnerKontaktOsoba")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Napomena", DbType:="NVarChar(200)")>  _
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
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblKontakti_tblOsobeKontakti", Storage:="_tblKontakti", ThisKey:="IDkontakta", OtherKey:="IDkontakta", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
	Public Property tblKontakti() As tblKontakti
		Get
			Return Me._tblKontakti.Entity
		End Get
		Set
			Dim previousValue As tblKontakti = Me._tblKontakti.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblKontakti.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblKontakti.Entity = Nothing
					previousValue.tblOsobeKontaktis.Remove(Me)
				End If
				Me._tblKontakti.Entity = value
				If (Not (value) Is Nothing) Then
					value.tblOsobeKontaktis.Add(Me)
					Me._IDkontakta = value.IDkontakta
				Else
					Me._IDkontakta = CType(Nothing,Long)
				End If
				Me.SendPropertyChanged("tblKontakti")
			End If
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tbkBiljeskeKontakti")>  _
Public Class tbkBiljeskeKontakti
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _ID_BiljeskaKontakta As Long
	
	Private _ID_kontakta As Long
	
	Private _Datum As Date
	
	Private _BiljeskaKontakta As String
	
	Private _tblKontakti As Global.System.Data.Linq.EntityRef(Of tblKontakti)
	
	Public Sub New()
		MyBase.New
		Me._tblKontakti = New Global.System.Data.Linq.EntityRef(Of tblKontakti)()
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_BiljeskaKontakta", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="BigInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property ID_BiljeskaKontakta() As Long
		Get
			Return Me._ID_BiljeskaKontakta
		End Get
		Set
			If ((Me._ID_BiljeskaKontakta = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_BiljeskaKontakta = value
				Me.SendPropertyChanged("ID_BiljeskaKontakta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_kontakta", DbType:="BigInt NOT NULL")>  _
	Public Property ID_kontakta() As Long
		Get
			Return Me._ID_kontakta
		End Get
		Set
			If ((Me._ID_kontakta = value)  _
						= false) Then
				If Me._tblKontakti.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
				End If
				Me.SendPropertyChanging
				Me._ID_kontakta = value
				Me.SendPropertyChanged("ID_kontakta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Datum", DbType:="DateTime NOT NULL")>  _
	Public Property Datum() As Date
		Get
			Return Me._Datum
		End Get
		Set
			If ((Me._Datum = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._Datum = value
				Me.SendPropertyChanged("Datum")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BiljeskaKontakta", DbType:="NVarChar(2000) NOT NULL", CanBeNull:=false)>  _
	Public Property BiljeskaKontakta() As String
		Get
			Return Me._BiljeskaKontakta
		End Get
		Set
			If (String.Equals(Me._BiljeskaKontakta, value) = false) Then
				Me.SendPropertyChanging
				Me._BiljeskaKontakta = value
				Me.SendPropertyChanged("BiljeskaKontakta")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblKontakti_tbkBiljeskeKontakti", Storage:="_tblKontakti", ThisKey:="ID_kontakta", OtherKey:="IDkontakta", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
	Public Property tblKontakti() As tblKontakti
		Get
			Return Me._tblKontakti.Entity
		End Get
		Set
			Dim previousValue As tblKontakti = Me._tblKontakti.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._tblKontakti.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._tblKontakti.Entity = Nothing
					previousValue.tbkBiljeskeKontaktis.Remove(Me)
				End If
				Me._tblKontakti.Entity = value
				If (Not (value) Is Nothing) Then
					value.tbkBiljeskeKontaktis.Add(Me)
					Me._ID_kontakta = value.IDkontakta
				Else
					Me._ID_kontakta = CType(Nothing,Long)
				End If
				Me.SendPropertyChanged("tblKontakti")
			End If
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
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.viewImenikKontaktOsoba")>  _
Public Class viewImenikKontaktOsoba
	
	Private _ID_Partner As Long
	
	Private _NazivFirme As String
	
	Private _UlicaKbr As String
	
	Private _ID_Djelatnost As Long
	
	Private _Dobavljac As System.Nullable(Of Boolean)
	
	Private _Kupac As System.Nullable(Of Boolean)
	
	Private _Obrt As System.Nullable(Of Boolean)
	
	Private _ID_Grad As Long
	
	Private _NazivGrada As String
	
	Private _PozivniBroj As String
	
	Private _ID_Drzava As Long
	
	Private _Drzava As String
	
	Private _EXPR1 As String
	
	Private _Ime As String
	
	Private _Prezime As String
	
	Private _Titula As String
	
	Private _Polozaj As String
	
	Private _Email As String
	
	Private _TelBr1 As String
	
	Private _GSMBr1 As String
	
	Private _Fax As String
	
	Private _Aktivna As Boolean
	
	Private _PostanskiBroj As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Partner", DbType:="BigInt NOT NULL")>  _
	Public Property ID_Partner() As Long
		Get
			Return Me._ID_Partner
		End Get
		Set
			If ((Me._ID_Partner = value)  _
						= false) Then
				Me._ID_Partner = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Djelatnost", DbType:="BigInt NOT NULL")>  _
	Public Property ID_Djelatnost() As Long
		Get
			Return Me._ID_Djelatnost
		End Get
		Set
			If ((Me._ID_Djelatnost = value)  _
						= false) Then
				Me._ID_Djelatnost = value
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
				Me._Dobavljac = value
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
				Me._Kupac = value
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
				Me._Obrt = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PozivniBroj", DbType:="NVarChar(5)")>  _
	Public Property PozivniBroj() As String
		Get
			Return Me._PozivniBroj
		End Get
		Set
			If (String.Equals(Me._PozivniBroj, value) = false) Then
				Me._PozivniBroj = value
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPR1", DbType:="NVarChar(4)")>  _
	Public Property EXPR1() As String
		Get
			Return Me._EXPR1
		End Get
		Set
			If (String.Equals(Me._EXPR1, value) = false) Then
				Me._EXPR1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Ime", DbType:="NVarChar(50)")>  _
	Public Property Ime() As String
		Get
			Return Me._Ime
		End Get
		Set
			If (String.Equals(Me._Ime, value) = false) Then
				Me._Ime = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Prezime", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property Prezime() As String
		Get
			Return Me._Prezime
		End Get
		Set
			If (String.Equals(Me._Prezime, value) = false) Then
				Me._Prezime = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Titula", DbType:="NVarChar(50)")>  _
	Public Property Titula() As String
		Get
			Return Me._Titula
		End Get
		Set
			If (String.Equals(Me._Titula, value) = false) Then
				Me._Titula = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Polozaj", DbType:="NVarChar(50)")>  _
	Public Property Polozaj() As String
		Get
			Return Me._Polozaj
		End Get
		Set
			If (String.Equals(Me._Polozaj, value) = false) Then
				Me._Polozaj = value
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
				Me._Email = value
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
				Me._TelBr1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GSMBr1", DbType:="NVarChar(50)")>  _
	Public Property GSMBr1() As String
		Get
			Return Me._GSMBr1
		End Get
		Set
			If (String.Equals(Me._GSMBr1, value) = false) Then
				Me._GSMBr1 = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Fax", DbType:="NVarChar(50)")>  _
	Public Property Fax() As String
		Get
			Return Me._Fax
		End Get
		Set
			If (String.Equals(Me._Fax, value) = false) Then
				Me._Fax = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Aktivna", DbType:="Bit NOT NULL")>  _
	Public Property Aktivna() As Boolean
		Get
			Return Me._Aktivna
		End Get
		Set
			If ((Me._Aktivna = value)  _
						= false) Then
				Me._Aktivna = value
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
End Class
