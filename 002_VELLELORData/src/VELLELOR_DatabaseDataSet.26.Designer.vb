Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblKontaktiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KategorijaID() As Long
            Get
                Return CType(Me(Me.tabletblKontakti.KategorijaIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblKontakti.KategorijaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgramID() As Long
            Get
                Return CType(Me(Me.tabletblKontakti.ProgramIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblKontakti.ProgramIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumZadnjegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblKontakti.DatumZadnjegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZadnjegKontakta' in table 'tblKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKontakti.DatumZadnjegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumSljedecegKontakta() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblKontakti.DatumSljedecegKontaktaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumSljedecegKontakta' in table 'tblKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKontakti.DatumSljedecegKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblAppUsersRow() As tblAppUsersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblKontakti_tblDjelatnik")),tblAppUsersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblKontakti_tblDjelatnik"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblKategorijaKontaktiRow() As tblKategorijaKontaktiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblKontakti_tblKategorijaKontakti")),tblKategorijaKontaktiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblKontakti_tblKategorijaKontakti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPartnerRow() As tblPartnerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblKontakti_tblPartner")),tblPartnerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblKontakti_tblPartner"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblProgramiRow() As tblProgramiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblKontakti_zblProgrami")),tblProgramiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblKontakti_zblProgrami"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivProjektaNull() As Boolean
            Return Me.IsNull(Me.tabletblKontakti.NazivProjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivProjektaNull()
            Me(Me.tabletblKontakti.NazivProjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumZadnjegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tabletblKontakti.DatumZadnjegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumZadnjegKontaktaNull()
            Me(Me.tabletblKontakti.DatumZadnjegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumSljedecegKontaktaNull() As Boolean
            Return Me.IsNull(Me.tabletblKontakti.DatumSljedecegKontaktaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumSljedecegKontaktaNull()
            Me(Me.tabletblKontakti.DatumSljedecegKontaktaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblOsobeKontaktiRows() As tblOsobeKontaktiRow()
            If (Me.Table.ChildRelations("FK_tblOsobeKontakti_tblKontakti") Is Nothing) Then
                Return New tblOsobeKontaktiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblOsobeKontakti_tblKontakti")),tblOsobeKontaktiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettbkBiljeskeKontaktiRows() As tbkBiljeskeKontaktiRow()
            If (Me.Table.ChildRelations("FK_tbkBiljeskeKontakti_tblKontakti") Is Nothing) Then
                Return New tbkBiljeskeKontaktiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tbkBiljeskeKontakti_tblKontakti")),tbkBiljeskeKontaktiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblOsobeKontaktiRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOsobeKontakti As tblOsobeKontaktiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOsobeKontakti = CType(Me.Table,tblOsobeKontaktiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDpodatka() As Long
            Get
                Return CType(Me(Me.tabletblOsobeKontakti.IDpodatkaColumn),Long)
            End Get
            Set
                Me(Me.tabletblOsobeKontakti.IDpodatkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tabletblOsobeKontakti.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tabletblOsobeKontakti.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PartnerKontaktOsoba() As Long
            Get
                Return CType(Me(Me.tabletblOsobeKontakti.ID_PartnerKontaktOsobaColumn),Long)
            End Get
            Set
                Me(Me.tabletblOsobeKontakti.ID_PartnerKontaktOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOsobeKontakti.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'tblOsobeKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOsobeKontakti.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblKontaktiRow() As tblKontaktiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblOsobeKontakti_tblKontakti")),tblKontaktiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblOsobeKontakti_tblKontakti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viewKontaktiRow() As viewKontaktiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("viewKontakti_tblOsobeKontakti")),viewKontaktiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("viewKontakti_tblOsobeKontakti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tabletblOsobeKontakti.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tabletblOsobeKontakti.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPartnerRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPartner As tblPartnerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPartner = CType(Me.Table,tblPartnerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tabletblPartner.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tabletblPartner.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tabletblPartner.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tabletblPartner.NazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlasnikObrta() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.VlasnikObrtaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlasnikObrta' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.VlasnikObrtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorezniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.PorezniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorezniBroj' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.PorezniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.PostanskiBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostanskiBroj' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Return CType(Me(Me.tabletblPartner.ID_DrzavaColumn),Long)
            End Get
            Set
                Me(Me.tabletblPartner.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Grad() As Long
            Get
                Return CType(Me(Me.tabletblPartner.ID_GradColumn),Long)
            End Get
            Set
                Me(Me.tabletblPartner.ID_GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.UlicaKbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UlicaKbr' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Djelatnost() As Long
            Get
                Return CType(Me(Me.tabletblPartner.ID_DjelatnostColumn),Long)
            End Get
            Set
                Me(Me.tabletblPartner.ID_DjelatnostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DjelatnostDodOpis() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.DjelatnostDodOpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DjelatnostDodOpis' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.DjelatnostDodOpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dobavljac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.DobavljacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dobavljac' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.DobavljacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kupac() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.KupacColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kupac' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.KupacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obrt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.ObrtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obrt' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.ObrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.TelBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelBr1' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.FaxBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxBr1' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.FaxBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDiNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartner.IDiNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDiNaziv' in table 'tblPartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartner.IDiNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblDjelatnostRow() As tblDjelatnostRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPartner_tblDjelatnost")),tblDjelatnostRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPartner_tblDjelatnost"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblDrzavaRow() As tblDrzavaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPartner_tblDrzava")),tblDrzavaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPartner_tblDrzava"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlasnikObrtaNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.VlasnikObrtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlasnikObrtaNull()
            Me(Me.tabletblPartner.VlasnikObrtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorezniBrojNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.PorezniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorezniBrojNull()
            Me(Me.tabletblPartner.PorezniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tabletblPartner.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tabletblPartner.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnostDodOpisNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.DjelatnostDodOpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnostDodOpisNull()
            Me(Me.tabletblPartner.DjelatnostDodOpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDobavljacNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.DobavljacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDobavljacNull()
            Me(Me.tabletblPartner.DobavljacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKupacNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.KupacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKupacNull()
            Me(Me.tabletblPartner.KupacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObrtNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.ObrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObrtNull()
            Me(Me.tabletblPartner.ObrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tabletblPartner.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tabletblPartner.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tabletblPartner.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tabletblPartner.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxBr1Null() As Boolean
            Return Me.IsNull(Me.tabletblPartner.FaxBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxBr1Null()
            Me(Me.tabletblPartner.FaxBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tabletblPartner.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDiNazivNull() As Boolean
            Return Me.IsNull(Me.tabletblPartner.IDiNazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDiNazivNull()
            Me(Me.tabletblPartner.IDiNazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPartnerKontaktOsobaRows() As tblPartnerKontaktOsobaRow()
            If (Me.Table.ChildRelations("FK_tblPartnerKontaktOsoba_tblPartner") Is Nothing) Then
                Return New tblPartnerKontaktOsobaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPartnerKontaktOsoba_tblPartner")),tblPartnerKontaktOsobaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblKontaktiRows() As tblKontaktiRow()
            If (Me.Table.ChildRelations("FK_tblKontakti_tblPartner") Is Nothing) Then
                Return New tblKontaktiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblKontakti_tblPartner")),tblKontaktiRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblGradRows() As tblGradRow()
            If (Me.Table.ChildRelations("tblPartner_tblGrad") Is Nothing) Then
                Return New tblGradRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPartner_tblGrad")),tblGradRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDrzavaRows() As tblDrzavaRow()
            If (Me.Table.ChildRelations("tblPartner_tblDrzava") Is Nothing) Then
                Return New tblDrzavaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPartner_tblDrzava")),tblDrzavaRow())
            End If
        End Function
    End Class
    
End Class
