Option Strict Off
Option Explicit On

Imports VELLELOR.Data.VELLELOR_DatabaseDataSet
Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitExpressions()
        Me.tblAppUsers.ImePrezimeColumn.Expression = "isnull(Ime,' ') + ' ' + isnull(Prezime,'')"
        Me.tblDrzava.Column1Column.Expression = "Drzava + ' - ' +  DrzavaSkraceno"
        Me.tblPartner.IDiNazivColumn.Expression = "ID_partner + ' - ' + NazivFirme"
        Me.tblPartnerKontaktOsoba.PrezimeImeColumn.Expression = "isnull(Prezime,'') + ' ' + isnull(Ime,' ') "
        Me.tblPartnerKontaktOsoba.ImePrezimeColumn.Expression = "isnull(Ime,' ') + ' ' + isnull(Prezime,'')"
        Me.viewAdresarPartnera1.TelefonColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(PozivniGrad,'++')+') ' + telbr1"
        Me.viewAdresarPartnera1.FaxColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(PozivniGrad,'++')+') ' + faxbr1"
        Me.viewKontaktOsobaPartner.ImePrezimeColumn.Expression = "isnull(Ime,' ') + ' ' + isnull(Prezime,'')"
        Me.viewKontaktOsobaPartner.TelefonColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(PozivniGrad,'++')+') ' + telbr1"
        Me.viewKontaktOsobaPartner.FaxExColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(PozivniGrad,'++')+') ' + fax"
        Me.viewKontaktOsobaPartner.MobitelColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+') ' + gsmbr1"
        Me.viewKontaktOsobaPartner.PrezimeImeColumn.Expression = "isnull(Prezime,'') + ' ' + isnull(Ime,' ') "
        Me.viewKontaktOsobaPartner.AllColumn.Expression = "iif(isnull(titula,'')<>'',titula+', ','')+prezimeime+iif(isnull(Polozaj,'')<>'',', '+polozaj,'')"
        Me.vievOsobeKontaktiKontakti.ImePrezimeColumn.Expression = "iif(isnull(titula,'')<>'',titula+', ','')+iif(isnull(ime,'')<>'',ime+' ','')+prezime+iif(isnull(Polozaj,'')<>'',', '+polozaj,'')"
        Me.vievOsobeKontaktiKontakti.TelColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(expr1,'++')+') ' + telbr1"
        Me.vievOsobeKontaktiKontakti.MobColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+') ' + gsmbr1"
        Me.vievOsobeKontaktiKontakti.FaxexColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(EXPR1,'++')+') ' + fax"
        Me.vievOsobeKontaktiKontakti.PrezimeImeColumn.Expression = "prezime+ ' ' + isnull(Ime,'')"
    End Sub
    Public Shared djeluj As Boolean = False
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbkBiljeskeKontaktiDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbkBiljeskeKontaktiRow)
        
        Private columnID_BiljeskaKontakta As Global.System.Data.DataColumn
        
        Private columnID_kontakta As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnBiljeskaKontakta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbkBiljeskeKontakti"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_BiljeskaKontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_BiljeskaKontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_kontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_kontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BiljeskaKontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiljeskaKontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbkBiljeskeKontaktiRow
            Get
                Return CType(Me.Rows(index),tbkBiljeskeKontaktiRow)
            End Get
        End Property
        
        Public Event tbkBiljeskeKontaktiRowChanging As tbkBiljeskeKontaktiRowChangeEventHandler
        
        Public Event tbkBiljeskeKontaktiRowChanged As tbkBiljeskeKontaktiRowChangeEventHandler
        
        Public Event tbkBiljeskeKontaktiRowDeleting As tbkBiljeskeKontaktiRowChangeEventHandler
        
        Public Event tbkBiljeskeKontaktiRowDeleted As tbkBiljeskeKontaktiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtbkBiljeskeKontaktiRow(ByVal row As tbkBiljeskeKontaktiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtbkBiljeskeKontaktiRow(ByVal parenttblKontaktiRowByFK_tbkBiljeskeKontakti_tblKontakti As tblKontaktiRow, ByVal Datum As Date, ByVal BiljeskaKontakta As String) As tbkBiljeskeKontaktiRow
            Dim rowtbkBiljeskeKontaktiRow As tbkBiljeskeKontaktiRow = CType(Me.NewRow,tbkBiljeskeKontaktiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Datum, BiljeskaKontakta}
            If (Not (parenttblKontaktiRowByFK_tbkBiljeskeKontakti_tblKontakti) Is Nothing) Then
                columnValuesArray(1) = parenttblKontaktiRowByFK_tbkBiljeskeKontakti_tblKontakti(0)
            End If
            rowtbkBiljeskeKontaktiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbkBiljeskeKontaktiRow)
            Return rowtbkBiljeskeKontaktiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_BiljeskaKontakta(ByVal ID_BiljeskaKontakta As Long) As tbkBiljeskeKontaktiRow
            Return CType(Me.Rows.Find(New Object() {ID_BiljeskaKontakta}),tbkBiljeskeKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbkBiljeskeKontaktiDataTable = CType(MyBase.Clone,tbkBiljeskeKontaktiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbkBiljeskeKontaktiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_BiljeskaKontakta = MyBase.Columns("ID_BiljeskaKontakta")
            Me.columnID_kontakta = MyBase.Columns("ID_kontakta")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnBiljeskaKontakta = MyBase.Columns("BiljeskaKontakta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_BiljeskaKontakta = New Global.System.Data.DataColumn("ID_BiljeskaKontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_BiljeskaKontakta)
            Me.columnID_kontakta = New Global.System.Data.DataColumn("ID_kontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_kontakta)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnBiljeskaKontakta = New Global.System.Data.DataColumn("BiljeskaKontakta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiljeskaKontakta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_BiljeskaKontakta}, true))
            Me.columnID_BiljeskaKontakta.AutoIncrement = true
            Me.columnID_BiljeskaKontakta.AllowDBNull = false
            Me.columnID_BiljeskaKontakta.ReadOnly = true
            Me.columnID_BiljeskaKontakta.Unique = true
            Me.columnID_kontakta.AllowDBNull = false
            Me.columnDatum.AllowDBNull = false
            Me.columnBiljeskaKontakta.AllowDBNull = false
            Me.columnBiljeskaKontakta.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtbkBiljeskeKontaktiRow() As tbkBiljeskeKontaktiRow
            Return CType(Me.NewRow,tbkBiljeskeKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbkBiljeskeKontaktiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbkBiljeskeKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbkBiljeskeKontaktiRowChangedEvent) Is Nothing) Then
                RaiseEvent tbkBiljeskeKontaktiRowChanged(Me, New tbkBiljeskeKontaktiRowChangeEvent(CType(e.Row,tbkBiljeskeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbkBiljeskeKontaktiRowChangingEvent) Is Nothing) Then
                RaiseEvent tbkBiljeskeKontaktiRowChanging(Me, New tbkBiljeskeKontaktiRowChangeEvent(CType(e.Row,tbkBiljeskeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbkBiljeskeKontaktiRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbkBiljeskeKontaktiRowDeleted(Me, New tbkBiljeskeKontaktiRowChangeEvent(CType(e.Row,tbkBiljeskeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbkBiljeskeKontaktiRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbkBiljeskeKontaktiRowDeleting(Me, New tbkBiljeskeKontaktiRowChangeEvent(CType(e.Row,tbkBiljeskeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetbkBiljeskeKontaktiRow(ByVal row As tbkBiljeskeKontaktiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VELLELOR_DatabaseDataSet = New VELLELOR_DatabaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbkBiljeskeKontaktiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub tbkBiljeskeKontaktiDataTable_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = "ID_BiljeskaKontakta") And djeluj Then
                If Not frmPocetna._ID_BiljeskaKontakata.Contains(e.ProposedValue) Then
                    frmPocetna._ID_BiljeskaKontakata.Add(e.ProposedValue)
                End If

            End If

        End Sub

        Private Sub tbkBiljeskeKontaktiDataTable_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow
            If djeluj Then
                If Not frmPocetna._ID_BiljeskaKontakata.Contains(e.Row.Item(0)) Then
                    frmPocetna._ID_BiljeskaKontakata.Add(e.Row(0))
                End If

            End If


        End Sub
        
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblAppUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAppUsersRow)
        
        Private columnID_Djelatnik As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnusername As Global.System.Data.DataColumn
        
        Private columnpassword As Global.System.Data.DataColumn
        
        Private columnEmailBuisness As Global.System.Data.DataColumn
        
        Private columnAktivan As Global.System.Data.DataColumn
        
        Private columnJezik As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnGSM As Global.System.Data.DataColumn
        
        Private columnID_UserGroup As Global.System.Data.DataColumn
        
        Private columnImePrezime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyClass.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "tblAppUsers"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_DjelatnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Djelatnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property usernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailBuisnessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailBuisness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AktivanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktivan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JezikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJezik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_UserGroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_UserGroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImePrezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImePrezime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblAppUsersRow
            Get
                Return CType(Me.Rows(index),tblAppUsersRow)
            End Get
        End Property
        
        Public Event tblAppUsersRowChanging As tblAppUsersRowChangeEventHandler
        
        Public Event tblAppUsersRowChanged As tblAppUsersRowChangeEventHandler
        
        Public Event tblAppUsersRowDeleting As tblAppUsersRowChangeEventHandler
        
    End Class
    
End Class
