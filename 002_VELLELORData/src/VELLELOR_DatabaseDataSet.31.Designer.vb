Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewOsobeKontaktiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.TelBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelBr1' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSMBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.GSMBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSMBr1' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.GSMBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.ID_PartnerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_Partner' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobeKontakti.NazivFirmeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivFirme' in table 'viewOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobeKontakti.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitulaNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.TitulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitulaNull()
            Me(Me.tableviewOsobeKontakti.TitulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezimeNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.PrezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezimeNull()
            Me(Me.tableviewOsobeKontakti.PrezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tableviewOsobeKontakti.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolozajNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.PolozajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolozajNull()
            Me(Me.tableviewOsobeKontakti.PolozajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableviewOsobeKontakti.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tableviewOsobeKontakti.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.GSMBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMBr1Null()
            Me(Me.tableviewOsobeKontakti.GSMBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableviewOsobeKontakti.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_PartnerNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.ID_PartnerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_PartnerNull()
            Me(Me.tableviewOsobeKontakti.ID_PartnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivFirmeNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobeKontakti.NazivFirmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivFirmeNull()
            Me(Me.tableviewOsobeKontakti.NazivFirmeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewOsobePartneriListRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewOsobePartneriList As viewOsobePartneriListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewOsobePartneriList = CType(Me.Table,viewOsobePartneriListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PartnerKontaktOsoba() As Long
            Get
                Return CType(Me(Me.tableviewOsobePartneriList.ID_PartnerKontaktOsobaColumn),Long)
            End Get
            Set
                Me(Me.tableviewOsobePartneriList.ID_PartnerKontaktOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tableviewOsobePartneriList.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tableviewOsobePartneriList.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewOsobePartneriList.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'viewOsobePartneriList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewOsobePartneriList.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tableviewOsobePartneriList.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tableviewOsobePartneriList.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tableviewOsobePartneriList.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tableviewOsobePartneriList.ImeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewPopisKontakata3BiljeskeRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewPopisKontakata3Biljeske As viewPopisKontakata3BiljeskeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewPopisKontakata3Biljeske = CType(Me.Table,viewPopisKontakata3BiljeskeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_kontakta() As Long
            Get
                Return CType(Me(Me.tableviewPopisKontakata3Biljeske.ID_kontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Biljeske.ID_kontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Return CType(Me(Me.tableviewPopisKontakata3Biljeske.DatumColumn),Date)
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Biljeske.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BiljeskaKontakta() As String
            Get
                Return CType(Me(Me.tableviewPopisKontakata3Biljeske.BiljeskaKontaktaColumn),String)
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Biljeske.BiljeskaKontaktaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viewPopisKontakata3GlavniRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewPopisKontakata3Glavni As viewPopisKontakata3GlavniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewPopisKontakata3Glavni = CType(Me.Table,viewPopisKontakata3GlavniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tableviewPopisKontakata3Glavni.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivProjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.NazivProjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivProjekta' in table 'viewPopisKontakata3Glavni' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.NazivProjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgramNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.ProgramNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProgramNaziv' in table 'viewPopisKontakata3Glavni' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.ProgramNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KategorijaNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.KategorijaNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KategorijaNaziv' in table 'viewPopisKontakata3Glavni' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.KategorijaNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumZadnjegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.DatumZadnjegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZadnjegKontakta' in table 'viewPopisKontakata3Glavni' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.DatumZadnjegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumSljedecegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.DatumSljedecegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumSljedecegKontakta' in table 'viewPopisKontakata3Glavni'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.DatumSljedecegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PratiDjelatnikID() As Long
            Get
                Return CType(Me(Me.tableviewPopisKontakata3Glavni.PratiDjelatnikIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.PratiDjelatnikIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImeDjelatnik() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.ImeDjelatnikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImeDjelatnik' in table 'viewPopisKontakata3Glavni' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.ImeDjelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezimeDjelatnik() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.PrezimeDjelatnikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrezimeDjelatnik' in table 'viewPopisKontakata3Glavni' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.PrezimeDjelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartnerID() As Long
            Get
                Return CType(Me(Me.tableviewPopisKontakata3Glavni.PartnerIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.PartnerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.NazivFirmeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivFirme' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.UlicaKbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaKbr' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'viewPopisKontakata3Glavni' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.NazivGradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivGrada' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.DrzavaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drzava' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PartnerKontaktOsoba() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.ID_PartnerKontaktOsobaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_PartnerKontaktOsoba' in table 'viewPopisKontakata3Glavni"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.ID_PartnerKontaktOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NapomenaPartner() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.NapomenaPartnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NapomenaPartner' in table 'viewPopisKontakata3Glavni' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.NapomenaPartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titula() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.TitulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titula' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.TitulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.PrezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prezime' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polozaj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.PolozajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polozaj' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.PolozajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.TelBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelBr1' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSMBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.GSMBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSMBr1' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.GSMBr1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
