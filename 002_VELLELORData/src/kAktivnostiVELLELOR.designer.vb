Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Partial Public Class kAktivnostiVELLELORDataContext
    Inherits System.Data.Linq.DataContext

    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
#Region "Extensibility Method Definitions"
Partial Private Sub OnCreated()
End Sub
Partial Private Sub OninsertAktivnosti(instance As Aktivnosti)
End Sub
Partial Private Sub OnupdateAktivnosti(instance As Aktivnosti)
End Sub
Partial Private Sub OndeleteAktivnosti(instance As Aktivnosti)
End Sub
#End Region

    Public Sub New()
        MyBase.New(Global.VELLELOR.Data.My.MySettings.Default.VELLELOR_DatabaseConnectionString, mappingSource)
        OnCreated
    End Sub

    Public Sub New(connection As String)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub

    Public Sub New(connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub

    Public Sub New(connection As String, mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub

    Public Sub New(connection As System.Data.IDbConnection, mappingSource As System.Data.Linq.Mapping.MappingSource)
        MyBase.New(connection, mappingSource)
        OnCreated
    End Sub

    Public ReadOnly Property Aktivnosti() As System.Data.Linq.Table(Of Aktivnosti)
        Get
            Return Me.GetTable(Of Aktivnosti)
        End Get
    End Property
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Aktivnosti")>  _
Partial Public Class Aktivnosti
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _Id As Integer

    Private _SifraAkt As String

    Private _NazivAkt As String

    Private _Aktivnost As System.Nullable(Of Boolean)

    Private _OPIS_AKT As String

#Region "Extensibility Method Definitions"
Partial Private Sub OnLoaded()
End Sub
Partial Private Sub OnValidate(action As System.Data.Linq.ChangeAction)
End Sub
Partial Private Sub OnCreated()
End Sub
Partial Private Sub OnIdChanging(value As Integer)
End Sub
Partial Private Sub OnIdChanged()
End Sub
Partial Private Sub OnSifraAktChanging(value As String)
End Sub
Partial Private Sub OnSifraAktChanged()
End Sub
Partial Private Sub OnNazivAktChanging(value As String)
End Sub
Partial Private Sub OnNazivAktChanged()
End Sub
Partial Private Sub OnAktivnostChanging(value As System.Nullable(Of Boolean))
End Sub
Partial Private Sub OnAktivnostChanged()
End Sub
Partial Private Sub OnOPIS_AKTChanging(value As String)
End Sub
Partial Private Sub OnOPIS_AKTChanged()
End Sub
#End Region

    Public Sub New()
        MyBase.New
        OnCreated
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property Id() As Integer
        Get
            Return Me._Id
        End Get
        Set
            If ((Me._Id = value)  _
                        = false) Then
                Me.OnIdChanging(value)
                Me.SendPropertyChanging
                Me._Id = value
                Me.SendPropertyChanged("Id")
                Me.OnIdChanged
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SifraAkt", DbType:="NVarChar(20)")>  _
    Public Property SifraAkt() As String
        Get
            Return Me._SifraAkt
        End Get
        Set
            If (String.Equals(Me._SifraAkt, value) = false) Then
                Me.OnSifraAktChanging(value)
                Me.SendPropertyChanging
                Me._SifraAkt = value
                Me.SendPropertyChanged("SifraAkt")
                Me.OnSifraAktChanged
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NazivAkt", DbType:="NVarChar(40)")>  _
    Public Property NazivAkt() As String
        Get
            Return Me._NazivAkt
        End Get
        Set
            If (String.Equals(Me._NazivAkt, value) = false) Then
                Me.OnNazivAktChanging(value)
                Me.SendPropertyChanging
                Me._NazivAkt = value
                Me.SendPropertyChanged("NazivAkt")
                Me.OnNazivAktChanged
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Aktivnost", DbType:="Bit")>  _
    Public Property Aktivnost() As System.Nullable(Of Boolean)
        Get
            Return Me._Aktivnost
        End Get
        Set
            If (Me._Aktivnost.Equals(value) = false) Then
                Me.OnAktivnostChanging(value)
                Me.SendPropertyChanging
                Me._Aktivnost = value
                Me.SendPropertyChanged("Aktivnost")
                Me.OnAktivnostChanged
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OPIS_AKT", DbType:="nvarchar(500)")>  _
    Public Property OPIS_AKT() As String
        Get
            Return Me._OPIS_AKT
        End Get
        Set
            If (String.Equals(Me._OPIS_AKT, value) = false) Then
                Me.OnOPIS_AKTChanging(value)
                Me.SendPropertyChanging
                Me._OPIS_AKT = value
                Me.SendPropertyChanged("OPIS_AKT")
                Me.OnOPIS_AKTChanged
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
