Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblVELLELOROsnovnoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblVELLELOROsnovno As tblVELLELOROsnovnoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KratkiNazivFirme() As String
            Get
                Return CType(Me(Me.tabletblVELLELOROsnovno.KratkiNazivFirmeColumn),String)
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.KratkiNazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuniNazivFirme() As String
            Get
                If Me.IsPuniNazivFirmeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.PuniNazivFirmeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.PuniNazivFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obrt() As Boolean
            Get
                If Me.IsObrtNull Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.ObrtColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.ObrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titula() As String
            Get
                If Me.IsTitulaNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.TitulaColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.TitulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                If Me.IsImeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.ImeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                If Me.IsPrezimeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.PrezimeColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PorezniBroj() As String
            Get
                If Me.IsPorezniBrojNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.PorezniBrojColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.PorezniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UlicaKbr() As String
            Get
                If Me.IsUlicaKbrNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.UlicaKbrColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.UlicaKbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostanskiBroj() As String
            Get
                If Me.IsPostanskiBrojNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.PostanskiBrojColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.PostanskiBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                If Me.IsDrzavaNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.DrzavaColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grad() As String
            Get
                If Me.IsGradNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.GradColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumOsnivanja() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblVELLELOROsnovno.DatumOsnivanjaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumOsnivanja' in table 'tblVELLELOROsnovno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.DatumOsnivanjaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelBr1() As String
            Get
                If Me.IsTelBr1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.TelBr1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.TelBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxBr1() As String
            Get
                If Me.IsFaxBr1Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.FaxBr1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.FaxBr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                If Me.IsWebNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.WebColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                If Me.IsEmailNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblVELLELOROsnovno.EmailColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogotipFirme() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletblVELLELOROsnovno.LogotipFirmeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogotipFirme' in table 'tblVELLELOROsnovno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.LogotipFirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jezik() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblVELLELOROsnovno.JezikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jezik' in table 'tblVELLELOROsnovno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.JezikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuniNazivFirmeNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.PuniNazivFirmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuniNazivFirmeNull()
            Me(Me.tabletblVELLELOROsnovno.PuniNazivFirmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObrtNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.ObrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObrtNull()
            Me(Me.tabletblVELLELOROsnovno.ObrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitulaNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.TitulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitulaNull()
            Me(Me.tabletblVELLELOROsnovno.TitulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.ImeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeNull()
            Me(Me.tabletblVELLELOROsnovno.ImeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrezimeNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.PrezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrezimeNull()
            Me(Me.tabletblVELLELOROsnovno.PrezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPorezniBrojNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.PorezniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPorezniBrojNull()
            Me(Me.tabletblVELLELOROsnovno.PorezniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUlicaKbrNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.UlicaKbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUlicaKbrNull()
            Me(Me.tabletblVELLELOROsnovno.UlicaKbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostanskiBrojNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.PostanskiBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostanskiBrojNull()
            Me(Me.tabletblVELLELOROsnovno.PostanskiBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrzavaNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.DrzavaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrzavaNull()
            Me(Me.tabletblVELLELOROsnovno.DrzavaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGradNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.GradColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGradNull()
            Me(Me.tabletblVELLELOROsnovno.GradColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumOsnivanjaNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.DatumOsnivanjaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumOsnivanjaNull()
            Me(Me.tabletblVELLELOROsnovno.DatumOsnivanjaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelBr1Null() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.TelBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelBr1Null()
            Me(Me.tabletblVELLELOROsnovno.TelBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxBr1Null() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.FaxBr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxBr1Null()
            Me(Me.tabletblVELLELOROsnovno.FaxBr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.WebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebNull()
            Me(Me.tabletblVELLELOROsnovno.WebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tabletblVELLELOROsnovno.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogotipFirmeNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.LogotipFirmeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogotipFirmeNull()
            Me(Me.tabletblVELLELOROsnovno.LogotipFirmeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJezikNull() As Boolean
            Return Me.IsNull(Me.tabletblVELLELOROsnovno.JezikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJezikNull()
            Me(Me.tabletblVELLELOROsnovno.JezikColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDjelatnostRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDjelatnost As tblDjelatnostDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDjelatnost = CType(Me.Table,tblDjelatnostDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Djelatnost() As Long
            Get
                Return CType(Me(Me.tabletblDjelatnost.ID_DjelatnostColumn),Long)
            End Get
            Set
                Me(Me.tabletblDjelatnost.ID_DjelatnostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivDjelatnosti() As String
            Get
                Return CType(Me(Me.tabletblDjelatnost.NazivDjelatnostiColumn),String)
            End Get
            Set
                Me(Me.tabletblDjelatnost.NazivDjelatnostiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPartnerRow() As tblPartnerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPartner_tblDjelatnost")),tblPartnerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPartner_tblDjelatnost"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPartnerRows() As tblPartnerRow()
            If (Me.Table.ChildRelations("FK_tblPartner_tblDjelatnost") Is Nothing) Then
                Return New tblPartnerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPartner_tblDjelatnost")),tblPartnerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDrzavaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDrzava As tblDrzavaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDrzava = CType(Me.Table,tblDrzavaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Return CType(Me(Me.tabletblDrzava.ID_DrzavaColumn),Long)
            End Get
            Set
                Me(Me.tabletblDrzava.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drzava() As String
            Get
                Return CType(Me(Me.tabletblDrzava.DrzavaColumn),String)
            End Get
            Set
                Me(Me.tabletblDrzava.DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrzavaSkraceno() As String
            Get
                Return CType(Me(Me.tabletblDrzava.DrzavaSkracenoColumn),String)
            End Get
            Set
                Me(Me.tabletblDrzava.DrzavaSkracenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDrzava.PozivniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniBroj' in table 'tblDrzava' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDrzava.PozivniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblDrzava.Column1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column1' in table 'tblDrzava' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblDrzava.Column1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPartnerRow() As tblPartnerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPartner_tblDrzava")),tblPartnerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPartner_tblDrzava"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniBrojNull() As Boolean
            Return Me.IsNull(Me.tabletblDrzava.PozivniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniBrojNull()
            Me(Me.tabletblDrzava.PozivniBrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn1Null() As Boolean
            Return Me.IsNull(Me.tabletblDrzava.Column1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn1Null()
            Me(Me.tabletblDrzava.Column1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblGradRows() As tblGradRow()
            If (Me.Table.ChildRelations("FK_tblGrad_tblDrzava") Is Nothing) Then
                Return New tblGradRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblGrad_tblDrzava")),tblGradRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPartnerRows() As tblPartnerRow()
            If (Me.Table.ChildRelations("FK_tblPartner_tblDrzava") Is Nothing) Then
                Return New tblPartnerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblPartner_tblDrzava")),tblPartnerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblGradRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGrad As tblGradDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGrad = CType(Me.Table,tblGradDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Grad() As Long
            Get
                Return CType(Me(Me.tabletblGrad.ID_GradColumn),Long)
            End Get
            Set
                Me(Me.tabletblGrad.ID_GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Drzava() As Long
            Get
                Return CType(Me(Me.tabletblGrad.ID_DrzavaColumn),Long)
            End Get
            Set
                Me(Me.tabletblGrad.ID_DrzavaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivGrada() As String
            Get
                Return CType(Me(Me.tabletblGrad.NazivGradaColumn),String)
            End Get
            Set
                Me(Me.tabletblGrad.NazivGradaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PozivniBroj() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblGrad.PozivniBrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PozivniBroj' in table 'tblGrad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblGrad.PozivniBrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblDrzavaRow() As tblDrzavaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tblGrad_tblDrzava")),tblDrzavaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tblGrad_tblDrzava"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPartnerRow() As tblPartnerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPartner_tblGrad")),tblPartnerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPartner_tblGrad"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPozivniBrojNull() As Boolean
            Return Me.IsNull(Me.tabletblGrad.PozivniBrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPozivniBrojNull()
            Me(Me.tabletblGrad.PozivniBrojColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblKategorijaKontaktiRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblKategorijaKontakti As tblKategorijaKontaktiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblKategorijaKontakti = CType(Me.Table,tblKategorijaKontaktiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkategorijaKontakti() As Long
            Get
                Return CType(Me(Me.tabletblKategorijaKontakti.IDkategorijaKontaktiColumn),Long)
            End Get
            Set
                Me(Me.tabletblKategorijaKontakti.IDkategorijaKontaktiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KategorijaNaziv() As String
            Get
                Return CType(Me(Me.tabletblKategorijaKontakti.KategorijaNazivColumn),String)
            End Get
            Set
                Me(Me.tabletblKategorijaKontakti.KategorijaNazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblKontaktiRows() As tblKontaktiRow()
            If (Me.Table.ChildRelations("FK_tblKontakti_tblKategorijaKontakti") Is Nothing) Then
                Return New tblKontaktiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_tblKontakti_tblKategorijaKontakti")),tblKontaktiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblKontaktiRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblKontakti As tblKontaktiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblKontakti = CType(Me.Table,tblKontaktiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDkontakta() As Long
            Get
                Return CType(Me(Me.tabletblKontakti.IDkontaktaColumn),Long)
            End Get
            Set
                Me(Me.tabletblKontakti.IDkontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NazivProjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblKontakti.NazivProjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazivProjekta' in table 'tblKontakti' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblKontakti.NazivProjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartnerID() As Long
            Get
                Return CType(Me(Me.tabletblKontakti.PartnerIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblKontakti.PartnerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PratiDjelatnikID() As Long
            Get
                Return CType(Me(Me.tabletblKontakti.PratiDjelatnikIDColumn),Long)
            End Get
            Set
                Me(Me.tabletblKontakti.PratiDjelatnikIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
