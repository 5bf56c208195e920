' Maps rows of the database object dbo.vievOsobeKontaktiKontakti to objects for LINQ to SQL, one
' property per column, each backed by a private field that the mapping fills directly through its
' Storage name. Every setter writes its field only when the new value differs, and raises no
' change notification. No column is marked as primary key, so LINQ to SQL can read these rows but
' cannot insert, update or delete them through SubmitChanges. Option Strict Off allows implicit
' narrowing conversions and late binding anywhere in the file.
Option Strict Off
Option Explicit On

''' <summary>
''' The Name here must match the database object exactly, because LINQ to SQL builds its SQL from
''' this string rather than from the class name.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.vievOsobeKontaktiKontakti")>  _
Public Class vievOsobeKontaktiKontakti
	
    ''' <summary>
    ''' Each Storage value below names one of these fields as a string, so renaming a field without
    ''' changing its Storage string breaks the mapping at run time, not at compile time.
    ''' </summary>
    Private _IDpodatka As Long
	
    Private _IDkontakta As Long
	
    Private _ID_PartnerKontaktOsoba As Long
	
    Private _Napomena As String
	
    Private _ID_Partner As Long
	
    Private _Ime As String
	
    Private _Prezime As String
	
    Private _Polozaj As String
	
    Private _Titula As String
	
    Private _Email As String
	
    Private _TelBr1 As String
	
    Private _GSMBr1 As String
	
    Private _Fax As String
	
    Private _Aktivna As Boolean
	
    Private _PozivniBroj As String
	
    Private _EXPR1 As String
	
    ''' <summary>
    ''' LINQ to SQL needs a public parameterless constructor to create an instance for each row it
    ''' reads.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
	
    ''' <summary>
    ''' BigInt NOT NULL maps to Long, which cannot hold Nothing, so a null in this column fails when
    ''' the row is loaded.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IDpodatka", DbType:="BigInt NOT NULL")>  _
    Public Property IDpodatka() As Long
        Get
            Return Me._IDpodatka
        End Get
        Set
            ' Because no event is raised, this equality guard only skips a redundant write;
            ' setting 7 when the field already holds 7 leaves it untouched.
            If ((Me._IDpodatka = value)  _
                        = false) Then
                Me._IDpodatka = value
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
                Me._IDkontakta = value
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
                Me._ID_PartnerKontaktOsoba = value
            End If
        End Set
    End Property
	
    ''' <summary>
    ''' Nullable NVarChar(200) maps to String, which can hold Nothing; the setter does not check
    ''' length, so a longer value is accepted here unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Napomena", DbType:="NVarChar(200)")>  _
    Public Property Napomena() As String
        Get
            Return Me._Napomena
        End Get
        Set
            ' The shared String.Equals accepts Nothing on either side without throwing; two
            ' Nothing values count as equal. The comparison is ordinal and case-sensitive, so
            ' changing "ana" to "Ana" is stored.
            If (String.Equals(Me._Napomena, value) = false) Then
                Me._Napomena = value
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
                Me._ID_Partner = value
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
	
    ''' <summary>
    ''' CanBeNull:=false records the NOT NULL column, but the setter still accepts Nothing; nothing
    ''' here rejects it.
    ''' </summary>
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
	
    ''' <summary>
    ''' Bit NOT NULL maps to Boolean, so the loaded value is always True or False and never missing.
    ''' </summary>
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
	
    ''' <summary>
    ''' The column is NVarChar(4); the setter neither truncates nor rejects a five-character value.
    ''' </summary>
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
	
    ''' <summary>
    ''' EXPR1 is NVarChar(5) and nullable, so the property may return Nothing; like the other string
    ''' setters, it takes any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPR1", DbType:="NVarChar(5)")>  _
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
End Class
