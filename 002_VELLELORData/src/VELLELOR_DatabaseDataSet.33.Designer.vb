Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vievOsobeKontaktiKontaktiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tablevievOsobeKontaktiKontakti.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tablevievOsobeKontaktiKontakti.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolozajNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.PolozajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolozajNull()
            Me(Me.tablevievOsobeKontaktiKontakti.PolozajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitulaNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.TitulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitulaNull()
            Me(Me.tablevievOsobeKontaktiKontakti.TitulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tablevievOsobeKontaktiKontakti.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tablevievOsobeKontaktiKontakti.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMBr1Null() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.GSMBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMBr1Null()
            Me(Me.tablevievOsobeKontaktiKontakti.GSMBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tablevievOsobeKontaktiKontakti.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniBrojNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.PozivniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniBrojNull()
            Me(Me.tablevievOsobeKontaktiKontakti.PozivniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPR1Null() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.EXPR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPR1Null()
            Me(Me.tablevievOsobeKontaktiKontakti.EXPR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImePrezimeNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.ImePrezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImePrezimeNull()
            Me(Me.tablevievOsobeKontaktiKontakti.ImePrezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPR2Null() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.EXPR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPR2Null()
            Me(Me.tablevievOsobeKontaktiKontakti.EXPR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tablevievOsobeKontaktiKontakti.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.MobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobNull()
            Me(Me.tablevievOsobeKontaktiKontakti.MobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxexNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.FaxexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxexNull()
            Me(Me.tablevievOsobeKontaktiKontakti.FaxexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezimeImeNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.PrezimeImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezimeImeNull()
            Me(Me.tablevievOsobeKontaktiKontakti.PrezimeImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiKontakti.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonNull()
            Me(Me.tablevievOsobeKontaktiKontakti.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ViewBiljeskeRow
        Inherits Global.System.Data.DataRow
        
        Private tableViewBiljeske As ViewBiljeskeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViewBiljeske = CType(Me.Table,ViewBiljeskeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_BiljeskaKontakta() As Long
            Get
                Return CType(Me(Me.tableViewBiljeske.ID_BiljeskaKontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableViewBiljeske.ID_BiljeskaKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_kontakta() As Long
            Get
                Return CType(Me(Me.tableViewBiljeske.ID_kontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableViewBiljeske.ID_kontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Return CType(Me(Me.tableViewBiljeske.DatumColumn),Date)
            End Get
            Set
                Me(Me.tableViewBiljeske.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BiljeskaKontakta() As String
            Get
                Return CType(Me(Me.tableViewBiljeske.BiljeskaKontaktaColumn),String)
            End Get
            Set
                Me(Me.tableViewBiljeske.BiljeskaKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viewKontaktiRow() As viewKontaktiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("viewKontakti_ViewBiljeske")),viewKontaktiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("viewKontakti_ViewBiljeske"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewImenikKontaktOsobaRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewImenikKontaktOsoba As viewImenikKontaktOsobaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewImenikKontaktOsoba = CType(Me.Table,viewImenikKontaktOsobaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.UlicaKbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaKbr' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Djelatnost() As Long
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.ID_DjelatnostColumn),Long)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.ID_DjelatnostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dobavljac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.DobavljacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dobavljac' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.DobavljacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kupac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.KupacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kupac' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.KupacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obrt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.ObrtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obrt' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.ObrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Grad() As Long
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.ID_GradColumn),Long)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.ID_GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.NazivGradaColumn),String)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.PozivniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniBroj' in table 'viewImenikKontaktOsoba' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.PozivniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.ID_DrzavaColumn),Long)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.DrzavaColumn),String)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPR1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.EXPR1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPR1' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.EXPR1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titula() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.TitulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titula' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.TitulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polozaj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.PolozajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polozaj' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.PolozajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.TelBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelBr1' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSMBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.GSMBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSMBr1' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.GSMBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'viewImenikKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktivna() As Boolean
            Get
                Return CType(Me(Me.tableviewImenikKontaktOsoba.AktivnaColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.AktivnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewImenikKontaktOsoba.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'viewImenikKontaktOsoba' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewImenikKontaktOsoba.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tableviewImenikKontaktOsoba.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDobavljacNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.DobavljacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDobavljacNull()
            Me(Me.tableviewImenikKontaktOsoba.DobavljacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKupacNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.KupacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKupacNull()
            Me(Me.tableviewImenikKontaktOsoba.KupacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObrtNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.ObrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObrtNull()
            Me(Me.tableviewImenikKontaktOsoba.ObrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.PozivniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniBrojNull()
            Me(Me.tableviewImenikKontaktOsoba.PozivniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPR1Null() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.EXPR1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPR1Null()
            Me(Me.tableviewImenikKontaktOsoba.EXPR1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tableviewImenikKontaktOsoba.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitulaNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.TitulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitulaNull()
            Me(Me.tableviewImenikKontaktOsoba.TitulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolozajNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.PolozajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolozajNull()
            Me(Me.tableviewImenikKontaktOsoba.PolozajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableviewImenikKontaktOsoba.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tableviewImenikKontaktOsoba.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.GSMBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMBr1Null()
            Me(Me.tableviewImenikKontaktOsoba.GSMBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableviewImenikKontaktOsoba.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewImenikKontaktOsoba.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tableviewImenikKontaktOsoba.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblLicRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLic As tblLicDataTable
        
    End Class
    
End Class
