Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewKontaktOsobaPartnerRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewKontaktOsobaPartner As viewKontaktOsobaPartnerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polozaj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.PolozajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polozaj' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.PolozajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titula() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.TitulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titula' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.TitulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxEx() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.FaxExColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxEx' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.FaxExColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mobitel() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.MobitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mobitel' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.MobitelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezimeIme() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.PrezimeImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrezimeIme' in table 'viewKontaktOsobaPartner' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.PrezimeImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property All() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.AllColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'All' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.AllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viewAdresarPartnera1Row() As viewAdresarPartnera1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("viewAdresarPartnera1_viewKontaktOsobaPartner")),viewAdresarPartnera1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("viewAdresarPartnera1_viewKontaktOsobaPartner"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableviewKontaktOsobaPartner.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tableviewKontaktOsobaPartner.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.GSMBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMBr1Null()
            Me(Me.tableviewKontaktOsobaPartner.GSMBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableviewKontaktOsobaPartner.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tableviewKontaktOsobaPartner.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.PozivniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniBrojNull()
            Me(Me.tableviewKontaktOsobaPartner.PozivniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniGradNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.PozivniGradColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniGradNull()
            Me(Me.tableviewKontaktOsobaPartner.PozivniGradColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImePrezimeNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.ImePrezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImePrezimeNull()
            Me(Me.tableviewKontaktOsobaPartner.ImePrezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tableviewKontaktOsobaPartner.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolozajNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.PolozajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolozajNull()
            Me(Me.tableviewKontaktOsobaPartner.PolozajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitulaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.TitulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitulaNull()
            Me(Me.tableviewKontaktOsobaPartner.TitulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonNull()
            Me(Me.tableviewKontaktOsobaPartner.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxExNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.FaxExColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxExNull()
            Me(Me.tableviewKontaktOsobaPartner.FaxExColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobitelNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.MobitelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobitelNull()
            Me(Me.tableviewKontaktOsobaPartner.MobitelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezimeImeNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.PrezimeImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezimeImeNull()
            Me(Me.tableviewKontaktOsobaPartner.PrezimeImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktOsobaPartner.AllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllNull()
            Me(Me.tableviewKontaktOsobaPartner.AllColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewKontaktPartnerRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewKontaktPartner As viewKontaktPartnerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewKontaktPartner = CType(Me.Table,viewKontaktPartnerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tableviewKontaktPartner.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktPartner.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableviewKontaktPartner.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktPartner.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktPartner.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'viewKontaktPartner' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktPartner.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktPartner.UlicaKbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaKbr' in table 'viewKontaktPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktPartner.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Return CType(Me(Me.tableviewKontaktPartner.DrzavaColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktPartner.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Return CType(Me(Me.tableviewKontaktPartner.NazivGradaColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktPartner.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrzavaSkraceno() As String
            Get
                Return CType(Me(Me.tableviewKontaktPartner.DrzavaSkracenoColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktPartner.DrzavaSkracenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Return CType(Me(Me.tableviewKontaktPartner.ID_DrzavaColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktPartner.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Grad() As Long
            Get
                Return CType(Me(Me.tableviewKontaktPartner.ID_GradColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktPartner.ID_GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktPartner.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tableviewKontaktPartner.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktPartner.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tableviewKontaktPartner.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewKontaktPartnerListRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewKontaktPartnerList As viewKontaktPartnerListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewKontaktPartnerList = CType(Me.Table,viewKontaktPartnerListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tableviewKontaktPartnerList.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktPartnerList.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableviewKontaktPartnerList.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktPartnerList.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktPartnerList.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'viewKontaktPartnerList' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktPartnerList.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Return CType(Me(Me.tableviewKontaktPartnerList.ID_DrzavaColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktPartnerList.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Grad() As Long
            Get
                Return CType(Me(Me.tableviewKontaktPartnerList.ID_GradColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktPartnerList.ID_GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktPartnerList.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tableviewKontaktPartnerList.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewNeobavljeniKontakti1Row
        Inherits Global.System.Data.DataRow
        
        Private tableviewNeobavljeniKontakti1 As viewNeobavljeniKontakti1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewNeobavljeniKontakti1 = CType(Me.Table,viewNeobavljeniKontakti1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tableviewNeobavljeniKontakti1.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableviewNeobavljeniKontakti1.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivProjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewNeobavljeniKontakti1.NazivProjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivProjekta' in table 'viewNeobavljeniKontakti1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewNeobavljeniKontakti1.NazivProjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableviewNeobavljeniKontakti1.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableviewNeobavljeniKontakti1.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumSljedecegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewNeobavljeniKontakti1.DatumSljedecegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumSljedecegKontakta' in table 'viewNeobavljeniKontakti"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewNeobavljeniKontakti1.DatumSljedecegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Return CType(Me(Me.tableviewNeobavljeniKontakti1.ImeColumn),String)
            End Get
            Set
                Me(Me.tableviewNeobavljeniKontakti1.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tableviewNeobavljeniKontakti1.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tableviewNeobavljeniKontakti1.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Djelatnik() As Long
            Get
                Return CType(Me(Me.tableviewNeobavljeniKontakti1.ID_DjelatnikColumn),Long)
            End Get
            Set
                Me(Me.tableviewNeobavljeniKontakti1.ID_DjelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivProjektaNull() As Boolean
            Return Me.IsNull(Me.tableviewNeobavljeniKontakti1.NazivProjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivProjektaNull()
            Me(Me.tableviewNeobavljeniKontakti1.NazivProjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumSljedecegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableviewNeobavljeniKontakti1.DatumSljedecegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumSljedecegKontaktaNull()
            Me(Me.tableviewNeobavljeniKontakti1.DatumSljedecegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viewOsobeKontaktiRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewOsobeKontakti As viewOsobeKontaktiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewOsobeKontakti = CType(Me.Table,viewOsobeKontaktiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PartnerKontaktOsoba() As Long
            Get
                Return CType(Me(Me.tableviewOsobeKontakti.ID_PartnerKontaktOsobaColumn),Long)
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.ID_PartnerKontaktOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tableviewOsobeKontakti.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDpodatka() As Long
            Get
                Return CType(Me(Me.tableviewOsobeKontakti.IDpodatkaColumn),Long)
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.IDpodatkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titula() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.TitulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titula' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.TitulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.PrezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prezime' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polozaj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.PolozajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polozaj' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.PolozajColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
