Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewPopisKontakata3GlavniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktivna() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.AktivnaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktivna' in table 'viewPopisKontakata3Glavni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.AktivnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NapomenaOsoba() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewPopisKontakata3Glavni.NapomenaOsobaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NapomenaOsoba' in table 'viewPopisKontakata3Glavni' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewPopisKontakata3Glavni.NapomenaOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivProjektaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.NazivProjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivProjektaNull()
            Me(Me.tableviewPopisKontakata3Glavni.NazivProjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgramNazivNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.ProgramNazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgramNazivNull()
            Me(Me.tableviewPopisKontakata3Glavni.ProgramNazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKategorijaNazivNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.KategorijaNazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKategorijaNazivNull()
            Me(Me.tableviewPopisKontakata3Glavni.KategorijaNazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumZadnjegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.DatumZadnjegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumZadnjegKontaktaNull()
            Me(Me.tableviewPopisKontakata3Glavni.DatumZadnjegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumSljedecegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.DatumSljedecegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumSljedecegKontaktaNull()
            Me(Me.tableviewPopisKontakata3Glavni.DatumSljedecegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeDjelatnikNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.ImeDjelatnikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeDjelatnikNull()
            Me(Me.tableviewPopisKontakata3Glavni.ImeDjelatnikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezimeDjelatnikNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.PrezimeDjelatnikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezimeDjelatnikNull()
            Me(Me.tableviewPopisKontakata3Glavni.PrezimeDjelatnikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivFirmeNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.NazivFirmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivFirmeNull()
            Me(Me.tableviewPopisKontakata3Glavni.NazivFirmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tableviewPopisKontakata3Glavni.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tableviewPopisKontakata3Glavni.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivGradaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.NazivGradaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivGradaNull()
            Me(Me.tableviewPopisKontakata3Glavni.NazivGradaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrzavaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.DrzavaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrzavaNull()
            Me(Me.tableviewPopisKontakata3Glavni.DrzavaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_PartnerKontaktOsobaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.ID_PartnerKontaktOsobaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_PartnerKontaktOsobaNull()
            Me(Me.tableviewPopisKontakata3Glavni.ID_PartnerKontaktOsobaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaPartnerNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.NapomenaPartnerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaPartnerNull()
            Me(Me.tableviewPopisKontakata3Glavni.NapomenaPartnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitulaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.TitulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitulaNull()
            Me(Me.tableviewPopisKontakata3Glavni.TitulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tableviewPopisKontakata3Glavni.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezimeNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.PrezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezimeNull()
            Me(Me.tableviewPopisKontakata3Glavni.PrezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolozajNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.PolozajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolozajNull()
            Me(Me.tableviewPopisKontakata3Glavni.PolozajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableviewPopisKontakata3Glavni.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tableviewPopisKontakata3Glavni.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.GSMBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMBr1Null()
            Me(Me.tableviewPopisKontakata3Glavni.GSMBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableviewPopisKontakata3Glavni.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAktivnaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.AktivnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAktivnaNull()
            Me(Me.tableviewPopisKontakata3Glavni.AktivnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaOsobaNull() As Boolean
            Return Me.IsNull(Me.tableviewPopisKontakata3Glavni.NapomenaOsobaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaOsobaNull()
            Me(Me.tableviewPopisKontakata3Glavni.NapomenaOsobaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewSamoKontektiRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewSamoKontekti As viewSamoKontektiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewSamoKontekti = CType(Me.Table,viewSamoKontektiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tableviewSamoKontekti.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableviewSamoKontekti.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivProjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewSamoKontekti.NazivProjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivProjekta' in table 'viewSamoKontekti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewSamoKontekti.NazivProjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivProjektaNull() As Boolean
            Return Me.IsNull(Me.tableviewSamoKontekti.NazivProjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivProjektaNull()
            Me(Me.tableviewSamoKontekti.NazivProjektaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vievOsobeKontaktiKontaktiRow
        Inherits Global.System.Data.DataRow
        
        Private tablevievOsobeKontaktiKontakti As vievOsobeKontaktiKontaktiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevievOsobeKontaktiKontakti = CType(Me.Table,vievOsobeKontaktiKontaktiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDpodatka() As Long
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiKontakti.IDpodatkaColumn),Long)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.IDpodatkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiKontakti.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PartnerKontaktOsoba() As Long
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiKontakti.ID_PartnerKontaktOsobaColumn),Long)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.ID_PartnerKontaktOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'vievOsobeKontaktiKontakti' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiKontakti.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                If Me.IsImeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.ImeColumn),String)
                End If
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiKontakti.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polozaj() As String
            Get
                If Me.IsPolozajNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.PolozajColumn),String)
                End If
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.PolozajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titula() As String
            Get
                If Me.IsTitulaNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.TitulaColumn),String)
                End If
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.TitulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.TelBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelBr1' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSMBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.GSMBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSMBr1' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.GSMBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktivna() As Boolean
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiKontakti.AktivnaColumn),Boolean)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.AktivnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.PozivniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniBroj' in table 'vievOsobeKontaktiKontakti' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.PozivniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPR1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.EXPR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPR1' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.EXPR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImePrezime() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.ImePrezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImePrezime' in table 'vievOsobeKontaktiKontakti' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.ImePrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPR2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.EXPR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPR2' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.EXPR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mob() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.MobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mob' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.MobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Faxex() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.FaxexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Faxex' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.FaxexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezimeIme() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.PrezimeImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrezimeIme' in table 'vievOsobeKontaktiKontakti' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.PrezimeImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiKontakti.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'vievOsobeKontaktiKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiKontakti.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viewKontaktiRow() As viewKontaktiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("vievOsobeKontaktiKontakti_viewKontakti")),viewKontaktiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("vievOsobeKontaktiKontakti_viewKontakti"))
            End Set
        End Property
        
    End Class
    
End Class
