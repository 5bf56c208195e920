Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblPartnerKontaktOsoba")>  _
Public Class tblPartnerKontaktOsoba
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
    Private _ID_PartnerKontaktOsoba As Long
	
    Private _ID_Partner As Long
	
    Private _Titula As String
	
    Private _Ime As String
	
    Private _Prezime As String
	
    Private _Polozaj As String
	
    Private _Email As String
	
    Private _TelBr1 As String
	
    Private _GSMBr1 As String
	
    Private _Fax As String
	
    Private _Aktivna As Boolean
	
    Private _Napomena As String
	
    Private _tblPartner As System.Data.Linq.EntityRef(Of tblPartner)
	
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
    Public Sub New()
        MyBase.New
        Me._tblPartner = CType(Nothing,System.Data.Linq.EntityRef(Of tblPartner))
    End Sub
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_PartnerKontaktOsoba", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="BigInt NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Partner", DbType:="BigInt NOT NULL")>  _
    Public Property ID_Partner() As Long
        Get
            Return Me._ID_Partner
        End Get
        Set
            If ((Me._ID_Partner = value)  _
                        = false) Then
                If Me._tblPartner.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ID_Partner = value
                Me.SendPropertyChanged("ID_Partner")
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
                Me.SendPropertyChanging
                Me._Titula = value
                Me.SendPropertyChanged("Titula")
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
                Me.SendPropertyChanging
                Me._Ime = value
                Me.SendPropertyChanged("Ime")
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
                Me.SendPropertyChanging
                Me._Prezime = value
                Me.SendPropertyChanged("Prezime")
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
                Me.SendPropertyChanging
                Me._Polozaj = value
                Me.SendPropertyChanged("Polozaj")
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
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GSMBr1", DbType:="NVarChar(50)")>  _
    Public Property GSMBr1() As String
        Get
            Return Me._GSMBr1
        End Get
        Set
            If (String.Equals(Me._GSMBr1, value) = false) Then
                Me.SendPropertyChanging
                Me._GSMBr1 = value
                Me.SendPropertyChanged("GSMBr1")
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
                Me.SendPropertyChanging
                Me._Fax = value
                Me.SendPropertyChanged("Fax")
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
                Me.SendPropertyChanging
                Me._Aktivna = value
                Me.SendPropertyChanged("Aktivna")
            End If
        End Set
    End Property
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Napomena", DbType:="NVarChar(150)")>  _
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
	
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="tblPartner_tblPartnerKontaktOsoba", Storage:="_tblPartner", ThisKey:="ID_Partner", OtherKey:="ID_Partner", IsForeignKey:=true, DeleteOnNull:=true, DeleteRule:="CASCADE")>  _
    Public Property tblPartner() As tblPartner
        Get
            Return Me._tblPartner.Entity
        End Get
        Set
            Dim previousValue As tblPartner = Me._tblPartner.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._tblPartner.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._tblPartner.Entity = Nothing
                    previousValue.tblPartnerKontaktOsobas.Remove(Me)
                End If
                Me._tblPartner.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.tblPartnerKontaktOsobas.Add(Me)
                    Me._ID_Partner = value.ID_Partner
                Else
                    Me._ID_Partner = CType(Nothing,Long)
                End If
                Me.SendPropertyChanged("tblPartner")
            End If
        End Set
    End Property
	
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
	
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
	
End Class
