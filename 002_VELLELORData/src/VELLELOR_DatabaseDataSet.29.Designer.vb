Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewAdresarPartnera1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tableviewAdresarPartnera1.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableviewAdresarPartnera1.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.UlicaKbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaKbr' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Return CType(Me(Me.tableviewAdresarPartnera1.NazivGradaColumn),String)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Return CType(Me(Me.tableviewAdresarPartnera1.DrzavaColumn),String)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'viewAdresarPartnera1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Return CType(Me(Me.tableviewAdresarPartnera1.ID_DrzavaColumn),Long)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Grad() As Long
            Get
                Return CType(Me(Me.tableviewAdresarPartnera1.ID_GradColumn),Long)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.ID_GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dobavljac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.DobavljacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dobavljac' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.DobavljacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kupac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.KupacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kupac' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.KupacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obrt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.ObrtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obrt' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.ObrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Djelatnost() As Long
            Get
                Return CType(Me(Me.tableviewAdresarPartnera1.ID_DjelatnostColumn),Long)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.ID_DjelatnostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.PozivniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniBroj' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.PozivniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniGrad() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.PozivniGradColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniGrad' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.PozivniGradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorezniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.PorezniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorezniBroj' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.PorezniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DjelatnostDodOpis() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.DjelatnostDodOpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DjelatnostDodOpis' in table 'viewAdresarPartnera1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.DjelatnostDodOpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlasnikObrta() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.VlasnikObrtaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlasnikObrta' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.VlasnikObrtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.TelBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelBr1' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.FaxBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxBr1' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.FaxBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivDjelatnosti() As String
            Get
                Return CType(Me(Me.tableviewAdresarPartnera1.NazivDjelatnostiColumn),String)
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.NazivDjelatnostiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewAdresarPartnera1.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'viewAdresarPartnera1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewAdresarPartnera1.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tableviewAdresarPartnera1.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tableviewAdresarPartnera1.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDobavljacNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.DobavljacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDobavljacNull()
            Me(Me.tableviewAdresarPartnera1.DobavljacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKupacNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.KupacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKupacNull()
            Me(Me.tableviewAdresarPartnera1.KupacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObrtNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.ObrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObrtNull()
            Me(Me.tableviewAdresarPartnera1.ObrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.PozivniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniBrojNull()
            Me(Me.tableviewAdresarPartnera1.PozivniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniGradNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.PozivniGradColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniGradNull()
            Me(Me.tableviewAdresarPartnera1.PozivniGradColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorezniBrojNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.PorezniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorezniBrojNull()
            Me(Me.tableviewAdresarPartnera1.PorezniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnostDodOpisNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.DjelatnostDodOpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnostDodOpisNull()
            Me(Me.tableviewAdresarPartnera1.DjelatnostDodOpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tableviewAdresarPartnera1.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlasnikObrtaNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.VlasnikObrtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlasnikObrtaNull()
            Me(Me.tableviewAdresarPartnera1.VlasnikObrtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableviewAdresarPartnera1.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tableviewAdresarPartnera1.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxBr1Null() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.FaxBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxBr1Null()
            Me(Me.tableviewAdresarPartnera1.FaxBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tableviewAdresarPartnera1.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonNull()
            Me(Me.tableviewAdresarPartnera1.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableviewAdresarPartnera1.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableviewAdresarPartnera1.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPartnerKontaktOsobaRows() As tblPartnerKontaktOsobaRow()
            If (Me.Table.ChildRelations("tblPartnerKontaktOsoba_viewAdresarPartnera1") Is Nothing) Then
                Return New tblPartnerKontaktOsobaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPartnerKontaktOsoba_viewAdresarPartnera1")),tblPartnerKontaktOsobaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetviewKontaktOsobaPartnerRows() As viewKontaktOsobaPartnerRow()
            If (Me.Table.ChildRelations("viewAdresarPartnera1_viewKontaktOsobaPartner") Is Nothing) Then
                Return New viewKontaktOsobaPartnerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("viewAdresarPartnera1_viewKontaktOsobaPartner")),viewKontaktOsobaPartnerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewDistinctKontaktiRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewDistinctKontakti As viewDistinctKontaktiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewDistinctKontakti = CType(Me.Table,viewDistinctKontaktiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivProjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewDistinctKontakti.NazivProjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivProjekta' in table 'viewDistinctKontakti' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableviewDistinctKontakti.NazivProjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivProjektaNull() As Boolean
            Return Me.IsNull(Me.tableviewDistinctKontakti.NazivProjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivProjektaNull()
            Me(Me.tableviewDistinctKontakti.NazivProjektaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viewGradoviRow
        Inherits Global.System.Data.DataRow
        
        Private tableviewGradovi As viewGradoviDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableviewGradovi = CType(Me.Table,viewGradoviDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Try 
                    Return CType(Me(Me.tableviewGradovi.ID_DrzavaColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_Drzava' in table 'viewGradovi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewGradovi.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewGradovi.DrzavaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Drzava' in table 'viewGradovi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewGradovi.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrzavaSkraceno() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewGradovi.DrzavaSkracenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrzavaSkraceno' in table 'viewGradovi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewGradovi.DrzavaSkracenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewGradovi.PozivniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniBroj' in table 'viewGradovi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewGradovi.PozivniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Grad() As Long
            Get
                Return CType(Me(Me.tableviewGradovi.ID_GradColumn),Long)
            End Get
            Set
                Me(Me.tableviewGradovi.ID_GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDdrz() As Long
            Get
                Return CType(Me(Me.tableviewGradovi.IDdrzColumn),Long)
            End Get
            Set
                Me(Me.tableviewGradovi.IDdrzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Return CType(Me(Me.tableviewGradovi.NazivGradaColumn),String)
            End Get
            Set
                Me(Me.tableviewGradovi.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableviewGradovi.PostalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostalCode' in table 'viewGradovi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableviewGradovi.PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_DrzavaNull() As Boolean
            Return Me.IsNull(Me.tableviewGradovi.ID_DrzavaColumn)
        End Function
        
    End Class
    
End Class
