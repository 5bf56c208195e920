Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumZadnjegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW1.DatumZadnjegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZadnjegKontakta' in table 'VIEW1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW1.DatumZadnjegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumSljedecegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVIEW1.DatumSljedecegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumSljedecegKontakta' in table 'VIEW1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW1.DatumSljedecegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Return CType(Me(Me.tableVIEW1.ImeColumn),String)
            End Get
            Set
                Me(Me.tableVIEW1.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tableVIEW1.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tableVIEW1.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Djelatnik() As Long
            Get
                Return CType(Me(Me.tableVIEW1.ID_DjelatnikColumn),Long)
            End Get
            Set
                Me(Me.tableVIEW1.ID_DjelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivProjektaNull() As Boolean
            Return Me.IsNull(Me.tableVIEW1.NazivProjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivProjektaNull()
            Me(Me.tableVIEW1.NazivProjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumZadnjegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableVIEW1.DatumZadnjegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumZadnjegKontaktaNull()
            Me(Me.tableVIEW1.DatumZadnjegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumSljedecegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableVIEW1.DatumSljedecegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumSljedecegKontaktaNull()
            Me(Me.tableVIEW1.DatumSljedecegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewAdresarKontakOsobePartnerRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewAdresarKontakOsobePartner As viewAdresarKontakOsobePartnerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewAdresarKontakOsobePartner = CType(Me.Table,viewAdresarKontakOsobePartnerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tableviewAdresarKontakOsobePartner.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.NazivFirmeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivFirme' in table 'viewAdresarKontakOsobePartner' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.UlicaKbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaKbr' in table 'viewAdresarKontakOsobePartner' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.DrzavaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drzava' in table 'viewAdresarKontakOsobePartner' is DBNul" & _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.NazivGradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivGrada' in table 'viewAdresarKontakOsobePartner' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PartnerKontaktOsoba() As Long
            Get
                Return CType(Me(Me.tableviewAdresarKontakOsobePartner.ID_PartnerKontaktOsobaColumn),Long)
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.ID_PartnerKontaktOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titula() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.TitulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titula' in table 'viewAdresarKontakOsobePartner' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.TitulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tableviewAdresarKontakOsobePartner.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'viewAdresarKontakOsobePartner' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polozaj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.PolozajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polozaj' in table 'viewAdresarKontakOsobePartner' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.PolozajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'viewAdresarKontakOsobePartner' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.TelBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelBr1' in table 'viewAdresarKontakOsobePartner' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSMBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.GSMBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSMBr1' in table 'viewAdresarKontakOsobePartner' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.GSMBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'viewAdresarKontakOsobePartner' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktivna() As Boolean
            Get
                Return CType(Me(Me.tableviewAdresarKontakOsobePartner.AktivnaColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.AktivnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarKontakOsobePartner.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'viewAdresarKontakOsobePartner' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarKontakOsobePartner.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivFirmeNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.NazivFirmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivFirmeNull()
            Me(Me.tableviewAdresarKontakOsobePartner.NazivFirmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tableviewAdresarKontakOsobePartner.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrzavaNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.DrzavaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrzavaNull()
            Me(Me.tableviewAdresarKontakOsobePartner.DrzavaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivGradaNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.NazivGradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivGradaNull()
            Me(Me.tableviewAdresarKontakOsobePartner.NazivGradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitulaNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.TitulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitulaNull()
            Me(Me.tableviewAdresarKontakOsobePartner.TitulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tableviewAdresarKontakOsobePartner.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolozajNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.PolozajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolozajNull()
            Me(Me.tableviewAdresarKontakOsobePartner.PolozajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableviewAdresarKontakOsobePartner.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tableviewAdresarKontakOsobePartner.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.GSMBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMBr1Null()
            Me(Me.tableviewAdresarKontakOsobePartner.GSMBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableviewAdresarKontakOsobePartner.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarKontakOsobePartner.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tableviewAdresarKontakOsobePartner.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewAdresarPartneraRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewAdresarPartnera As viewAdresarPartneraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewAdresarPartnera = CType(Me.Table,viewAdresarPartneraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tableviewAdresarPartnera.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableviewAdresarPartnera.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera.UlicaKbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaKbr' in table 'viewAdresarPartnera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera.NazivGradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivGrada' in table 'viewAdresarPartnera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera.DrzavaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drzava' in table 'viewAdresarPartnera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'viewAdresarPartnera' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dobavljac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera.DobavljacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dobavljac' in table 'viewAdresarPartnera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.DobavljacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kupac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera.KupacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kupac' in table 'viewAdresarPartnera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.KupacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obrt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera.ObrtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obrt' in table 'viewAdresarPartnera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.ObrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivDjelatnosti() As String
            Get
                Return CType(Me(Me.tableviewAdresarPartnera.NazivDjelatnostiColumn),String)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera.NazivDjelatnostiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tableviewAdresarPartnera.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivGradaNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera.NazivGradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivGradaNull()
            Me(Me.tableviewAdresarPartnera.NazivGradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrzavaNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera.DrzavaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrzavaNull()
            Me(Me.tableviewAdresarPartnera.DrzavaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tableviewAdresarPartnera.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDobavljacNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera.DobavljacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDobavljacNull()
            Me(Me.tableviewAdresarPartnera.DobavljacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKupacNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera.KupacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKupacNull()
            Me(Me.tableviewAdresarPartnera.KupacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObrtNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera.ObrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObrtNull()
            Me(Me.tableviewAdresarPartnera.ObrtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viewAdresarPartnera1Row
        Inherits Global.System.Data.DataRow
        
        Private tableviewAdresarPartnera1 As viewAdresarPartnera1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewAdresarPartnera1 = CType(Me.Table,viewAdresarPartnera1DataTable)
        End Sub
        
    End Class
    
End Class
