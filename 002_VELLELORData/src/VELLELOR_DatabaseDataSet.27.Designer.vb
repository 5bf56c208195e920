Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPartnerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblDjelatnostRows() As tblDjelatnostRow()
            If (Me.Table.ChildRelations("tblPartner_tblDjelatnost") Is Nothing) Then
                Return New tblDjelatnostRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPartner_tblDjelatnost")),tblDjelatnostRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPartnerKontaktOsobaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPartnerKontaktOsoba As tblPartnerKontaktOsobaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPartnerKontaktOsoba = CType(Me.Table,tblPartnerKontaktOsobaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_PartnerKontaktOsoba() As Long
            Get
                Return CType(Me(Me.tabletblPartnerKontaktOsoba.ID_PartnerKontaktOsobaColumn),Long)
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.ID_PartnerKontaktOsobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tabletblPartnerKontaktOsoba.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titula() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.TitulaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titula' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.TitulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tabletblPartnerKontaktOsoba.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polozaj() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.PolozajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polozaj' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.PolozajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.TelBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TelBr1' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSMBr1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.GSMBr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSMBr1' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.GSMBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktivna() As Boolean
            Get
                Return CType(Me(Me.tabletblPartnerKontaktOsoba.AktivnaColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.AktivnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrezimeIme() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.PrezimeImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrezimeIme' in table 'tblPartnerKontaktOsoba' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.PrezimeImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImePrezime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPartnerKontaktOsoba.ImePrezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImePrezime' in table 'tblPartnerKontaktOsoba' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPartnerKontaktOsoba.ImePrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPartnerRow() As tblPartnerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblPartnerKontaktOsoba_tblPartner")),tblPartnerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblPartnerKontaktOsoba_tblPartner"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viewAdresarPartnera1Row() As viewAdresarPartnera1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPartnerKontaktOsoba_viewAdresarPartnera1")),viewAdresarPartnera1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPartnerKontaktOsoba_viewAdresarPartnera1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitulaNull() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.TitulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitulaNull()
            Me(Me.tabletblPartnerKontaktOsoba.TitulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tabletblPartnerKontaktOsoba.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolozajNull() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.PolozajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolozajNull()
            Me(Me.tabletblPartnerKontaktOsoba.PolozajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tabletblPartnerKontaktOsoba.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tabletblPartnerKontaktOsoba.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMBr1Null() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.GSMBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMBr1Null()
            Me(Me.tabletblPartnerKontaktOsoba.GSMBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tabletblPartnerKontaktOsoba.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tabletblPartnerKontaktOsoba.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezimeImeNull() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.PrezimeImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezimeImeNull()
            Me(Me.tabletblPartnerKontaktOsoba.PrezimeImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImePrezimeNull() As Boolean
            Return Me.IsNull(Me.tabletblPartnerKontaktOsoba.ImePrezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImePrezimeNull()
            Me(Me.tabletblPartnerKontaktOsoba.ImePrezimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblProgramiRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblProgrami As tblProgramiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProgrami = CType(Me.Table,tblProgramiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDprogram() As Long
            Get
                Return CType(Me(Me.tabletblProgrami.IDprogramColumn),Long)
            End Get
            Set
                Me(Me.tabletblProgrami.IDprogramColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgramNaziv() As String
            Get
                Return CType(Me(Me.tabletblProgrami.ProgramNazivColumn),String)
            End Get
            Set
                Me(Me.tabletblProgrami.ProgramNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblKontaktiRows() As tblKontaktiRow()
            If (Me.Table.ChildRelations("FK_tblKontakti_zblProgrami") Is Nothing) Then
                Return New tblKontaktiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblKontakti_zblProgrami")),tblKontaktiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblUserGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblUserGroups As tblUserGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblUserGroups = CType(Me.Table,tblUserGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_UserGroup() As Integer
            Get
                Return CType(Me(Me.tabletblUserGroups.ID_UserGroupColumn),Integer)
            End Get
            Set
                Me(Me.tabletblUserGroups.ID_UserGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblUserGroups.UserGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserGroup' in table 'tblUserGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserGroups.UserGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Administracija() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblUserGroups.AdministracijaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Administracija' in table 'tblUserGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserGroups.AdministracijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pregled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblUserGroups.PregledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregled' in table 'tblUserGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserGroups.PregledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izmjena() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblUserGroups.IzmjenaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izmjena' in table 'tblUserGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserGroups.IzmjenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dodavanje() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblUserGroups.DodavanjeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dodavanje' in table 'tblUserGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserGroups.DodavanjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brisanje() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblUserGroups.BrisanjeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brisanje' in table 'tblUserGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserGroups.BrisanjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvjestaji() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblUserGroups.IzvjestajiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvjestaji' in table 'tblUserGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblUserGroups.IzvjestajiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserGroupNull() As Boolean
            Return Me.IsNull(Me.tabletblUserGroups.UserGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserGroupNull()
            Me(Me.tabletblUserGroups.UserGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdministracijaNull() As Boolean
            Return Me.IsNull(Me.tabletblUserGroups.AdministracijaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdministracijaNull()
            Me(Me.tabletblUserGroups.AdministracijaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPregledNull() As Boolean
            Return Me.IsNull(Me.tabletblUserGroups.PregledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPregledNull()
            Me(Me.tabletblUserGroups.PregledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzmjenaNull() As Boolean
            Return Me.IsNull(Me.tabletblUserGroups.IzmjenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzmjenaNull()
            Me(Me.tabletblUserGroups.IzmjenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDodavanjeNull() As Boolean
            Return Me.IsNull(Me.tabletblUserGroups.DodavanjeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDodavanjeNull()
            Me(Me.tabletblUserGroups.DodavanjeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrisanjeNull() As Boolean
            Return Me.IsNull(Me.tabletblUserGroups.BrisanjeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrisanjeNull()
            Me(Me.tabletblUserGroups.BrisanjeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvjestajiNull() As Boolean
            Return Me.IsNull(Me.tabletblUserGroups.IzvjestajiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvjestajiNull()
            Me(Me.tabletblUserGroups.IzvjestajiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vievOsobeKontaktiListRow
        Inherits Global.System.Data.DataRow
        
        Private tablevievOsobeKontaktiList As vievOsobeKontaktiListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevievOsobeKontaktiList = CType(Me.Table,vievOsobeKontaktiListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDpodatka() As Long
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiList.IDpodatkaColumn),Long)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiList.IDpodatkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Try 
                    Return CType(Me(Me.tablevievOsobeKontaktiList.ImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ime' in table 'vievOsobeKontaktiList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiList.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiList.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiList.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Partner() As Long
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiList.ID_PartnerColumn),Long)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiList.ID_PartnerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tablevievOsobeKontaktiList.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tablevievOsobeKontaktiList.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tablevievOsobeKontaktiList.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tablevievOsobeKontaktiList.ImeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VIEW1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVIEW1 As VIEW1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVIEW1 = CType(Me.Table,VIEW1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tableVIEW1.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tableVIEW1.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivProjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableVIEW1.NazivProjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivProjekta' in table 'VIEW1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVIEW1.NazivProjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivFirme() As String
            Get
                Return CType(Me(Me.tableVIEW1.NazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tableVIEW1.NazivFirmeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
