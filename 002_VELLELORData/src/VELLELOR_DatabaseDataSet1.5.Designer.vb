Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewGradoviRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_DrzavaNull()
            Me(Me.tableviewGradovi.ID_DrzavaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrzavaNull() As Boolean
            Return Me.IsNull(Me.tableviewGradovi.DrzavaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrzavaNull()
            Me(Me.tableviewGradovi.DrzavaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrzavaSkracenoNull() As Boolean
            Return Me.IsNull(Me.tableviewGradovi.DrzavaSkracenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrzavaSkracenoNull()
            Me(Me.tableviewGradovi.DrzavaSkracenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewGradovi.PozivniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniBrojNull()
            Me(Me.tableviewGradovi.PozivniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostalCodeNull() As Boolean
            Return Me.IsNull(Me.tableviewGradovi.PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostalCodeNull()
            Me(Me.tableviewGradovi.PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewKontaktiRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewKontakti As viewKontaktiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewKontakti = CType(Me.Table,viewKontaktiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tableviewKontakti.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontakti.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivProjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontakti.NazivProjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivProjekta' in table 'viewKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontakti.NazivProjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumZadnjegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKontakti.DatumZadnjegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZadnjegKontakta' in table 'viewKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontakti.DatumZadnjegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumSljedecegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKontakti.DatumSljedecegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumSljedecegKontakta' in table 'viewKontakti' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontakti.DatumSljedecegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableviewKontakti.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableviewKontakti.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KategorijaNaziv() As String
            Get
                Return CType(Me(Me.tableviewKontakti.KategorijaNazivColumn),String)
            End Get
            Set
                Me(Me.tableviewKontakti.KategorijaNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik() As String
            Get
                Return CType(Me(Me.tableviewKontakti.DjelatnikColumn),String)
            End Get
            Set
                Me(Me.tableviewKontakti.DjelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgramNaziv() As String
            Get
                Return CType(Me(Me.tableviewKontakti.ProgramNazivColumn),String)
            End Get
            Set
                Me(Me.tableviewKontakti.ProgramNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontakti.UlicaKbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaKbr' in table 'viewKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontakti.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontakti.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'viewKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontakti.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Return CType(Me(Me.tableviewKontakti.NazivGradaColumn),String)
            End Get
            Set
                Me(Me.tableviewKontakti.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Return CType(Me(Me.tableviewKontakti.DrzavaColumn),String)
            End Get
            Set
                Me(Me.tableviewKontakti.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgramID() As Long
            Get
                Return CType(Me(Me.tableviewKontakti.ProgramIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontakti.ProgramIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KategorijaID() As Long
            Get
                Return CType(Me(Me.tableviewKontakti.KategorijaIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontakti.KategorijaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PratiDjelatnikID() As Long
            Get
                Return CType(Me(Me.tableviewKontakti.PratiDjelatnikIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontakti.PratiDjelatnikIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartnerID() As Long
            Get
                Return CType(Me(Me.tableviewKontakti.PartnerIDColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontakti.PartnerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Return CType(Me(Me.tableviewKontakti.ID_DrzavaColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontakti.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Grad() As Long
            Get
                Return CType(Me(Me.tableviewKontakti.ID_GradColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontakti.ID_GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontakti.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'viewKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontakti.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivProjektaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontakti.NazivProjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivProjektaNull()
            Me(Me.tableviewKontakti.NazivProjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumZadnjegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontakti.DatumZadnjegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumZadnjegKontaktaNull()
            Me(Me.tableviewKontakti.DatumZadnjegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumSljedecegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontakti.DatumSljedecegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumSljedecegKontaktaNull()
            Me(Me.tableviewKontakti.DatumSljedecegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tableviewKontakti.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tableviewKontakti.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewKontakti.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tableviewKontakti.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontakti.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tableviewKontakti.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettbkBiljeskeKontaktiRows() As tbkBiljeskeKontaktiRow()
            If (Me.Table.ChildRelations("tbkBiljeskeKontakti_viewKontakti") Is Nothing) Then
                Return New tbkBiljeskeKontaktiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tbkBiljeskeKontakti_viewKontakti")),tbkBiljeskeKontaktiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblOsobeKontaktiRows() As tblOsobeKontaktiRow()
            If (Me.Table.ChildRelations("viewKontakti_tblOsobeKontakti") Is Nothing) Then
                Return New tblOsobeKontaktiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("viewKontakti_tblOsobeKontakti")),tblOsobeKontaktiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetViewBiljeskeRows() As ViewBiljeskeRow()
            If (Me.Table.ChildRelations("viewKontakti_ViewBiljeske") Is Nothing) Then
                Return New ViewBiljeskeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("viewKontakti_ViewBiljeske")),ViewBiljeskeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetvievOsobeKontaktiKontaktiRows() As vievOsobeKontaktiKontaktiRow()
            If (Me.Table.ChildRelations("vievOsobeKontaktiKontakti_viewKontakti") Is Nothing) Then
                Return New vievOsobeKontaktiKontaktiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("vievOsobeKontaktiKontakti_viewKontakti")),vievOsobeKontaktiKontaktiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewKontaktiUperiodu1Row
        Inherits Global.System.Data.DataRow
        
        Private tableviewKontaktiUperiodu1 As viewKontaktiUperiodu1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewKontaktiUperiodu1 = CType(Me.Table,viewKontaktiUperiodu1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tableviewKontaktiUperiodu1.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktiUperiodu1.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivProjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktiUperiodu1.NazivProjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivProjekta' in table 'viewKontaktiUperiodu1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktiUperiodu1.NazivProjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableviewKontaktiUperiodu1.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktiUperiodu1.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumZadnjegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktiUperiodu1.DatumZadnjegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZadnjegKontakta' in table 'viewKontaktiUperiodu1' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktiUperiodu1.DatumZadnjegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumSljedecegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktiUperiodu1.DatumSljedecegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumSljedecegKontakta' in table 'viewKontaktiUperiodu1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktiUperiodu1.DatumSljedecegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Return CType(Me(Me.tableviewKontaktiUperiodu1.ImeColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktiUperiodu1.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tableviewKontaktiUperiodu1.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktiUperiodu1.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Djelatnik() As Long
            Get
                Return CType(Me(Me.tableviewKontaktiUperiodu1.ID_DjelatnikColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktiUperiodu1.ID_DjelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivProjektaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktiUperiodu1.NazivProjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivProjektaNull()
            Me(Me.tableviewKontaktiUperiodu1.NazivProjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumZadnjegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktiUperiodu1.DatumZadnjegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumZadnjegKontaktaNull()
            Me(Me.tableviewKontaktiUperiodu1.DatumZadnjegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumSljedecegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tableviewKontaktiUperiodu1.DatumSljedecegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumSljedecegKontaktaNull()
            Me(Me.tableviewKontaktiUperiodu1.DatumSljedecegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viewKontaktOsobaPartnerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewKontaktOsobaPartner = CType(Me.Table,viewKontaktOsobaPartnerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PartnerKontaktOsoba() As Long
            Get
                Return CType(Me(Me.tableviewKontaktOsobaPartner.ID_PartnerKontaktOsobaColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.ID_PartnerKontaktOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tableviewKontaktOsobaPartner.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                If Me.IsTelBr1Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.TelBr1Column),String)
                End If
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSMBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.GSMBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSMBr1' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.GSMBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tableviewKontaktOsobaPartner.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'viewKontaktOsobaPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.PozivniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniBroj' in table 'viewKontaktOsobaPartner' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.PozivniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniGrad() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.PozivniGradColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniGrad' in table 'viewKontaktOsobaPartner' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.PozivniGradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImePrezime() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.ImePrezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImePrezime' in table 'viewKontaktOsobaPartner' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.ImePrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewKontaktOsobaPartner.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'viewKontaktOsobaPartner' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktivna() As Boolean
            Get
                Return CType(Me(Me.tableviewKontaktOsobaPartner.AktivnaColumn),Boolean)
            End Get
            Set
                Me(Me.tableviewKontaktOsobaPartner.AktivnaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
