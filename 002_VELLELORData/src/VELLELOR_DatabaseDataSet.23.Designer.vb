Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vievOsobeKontaktiKontaktiDataTable
        Inherits Global.System.Data.TypedTableBase(Of vievOsobeKontaktiKontaktiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddvievOsobeKontaktiKontaktiRow(ByVal parentviewKontaktiRowByvievOsobeKontaktiKontakti_viewKontakti As viewKontaktiRow, ByVal ID_PartnerKontaktOsoba As Long, ByVal Napomena As String, ByVal Ime As String, ByVal Prezime As String, ByVal Polozaj As String, ByVal Titula As String, ByVal Email As String, ByVal TelBr1 As String, ByVal GSMBr1 As String, ByVal Fax As String, ByVal Aktivna As Boolean, ByVal PozivniBroj As String, ByVal EXPR1 As String, ByVal ImePrezime As String, ByVal EXPR2 As String, ByVal Tel As String, ByVal Mob As String, ByVal Faxex As String, ByVal PrezimeIme As String, ByVal Telefon As String) As vievOsobeKontaktiKontaktiRow
            Dim rowvievOsobeKontaktiKontaktiRow As vievOsobeKontaktiKontaktiRow = CType(Me.NewRow,vievOsobeKontaktiKontaktiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ID_PartnerKontaktOsoba, Napomena, Nothing, Ime, Prezime, Polozaj, Titula, Email, TelBr1, GSMBr1, Fax, Aktivna, PozivniBroj, EXPR1, ImePrezime, EXPR2, Tel, Mob, Faxex, PrezimeIme, Telefon}
            If (Not (parentviewKontaktiRowByvievOsobeKontaktiKontakti_viewKontakti) Is Nothing) Then
                columnValuesArray(1) = parentviewKontaktiRowByvievOsobeKontaktiKontakti_viewKontakti(0)
            End If
            rowvievOsobeKontaktiKontaktiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvievOsobeKontaktiKontaktiRow)
            Return rowvievOsobeKontaktiKontaktiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddvievOsobeKontaktiKontaktiRow(ByVal parentviewKontaktiRowByvievOsobeKontaktiKontakti_viewKontakti As viewKontaktiRow, ByVal ID_PartnerKontaktOsoba As Long, ByVal Napomena As String, ByVal Ime As String, ByVal Prezime As String, ByVal Polozaj As String, ByVal Titula As String, ByVal Email As String, ByVal TelBr1 As String, ByVal GSMBr1 As String, ByVal Fax As String, ByVal Aktivna As Boolean, ByVal PozivniBroj As String, ByVal EXPR1 As String, ByVal EXPR2 As String, ByVal Telefon As String) As vievOsobeKontaktiKontaktiRow
            Dim rowvievOsobeKontaktiKontaktiRow As vievOsobeKontaktiKontaktiRow = CType(Me.NewRow,vievOsobeKontaktiKontaktiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ID_PartnerKontaktOsoba, Napomena, Nothing, Ime, Prezime, Polozaj, Titula, Email, TelBr1, GSMBr1, Fax, Aktivna, PozivniBroj, EXPR1, Nothing, EXPR2, Nothing, Nothing, Nothing, Nothing, Telefon}
            If (Not (parentviewKontaktiRowByvievOsobeKontaktiKontakti_viewKontakti) Is Nothing) Then
                columnValuesArray(1) = parentviewKontaktiRowByvievOsobeKontaktiKontakti_viewKontakti(0)
            End If
            rowvievOsobeKontaktiKontaktiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvievOsobeKontaktiKontaktiRow)
            Return rowvievOsobeKontaktiKontaktiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vievOsobeKontaktiKontaktiDataTable = CType(MyBase.Clone,vievOsobeKontaktiKontaktiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vievOsobeKontaktiKontaktiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDpodatka = MyBase.Columns("IDpodatka")
            Me.columnIDkontakta = MyBase.Columns("IDkontakta")
            Me.columnID_PartnerKontaktOsoba = MyBase.Columns("ID_PartnerKontaktOsoba")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnPolozaj = MyBase.Columns("Polozaj")
            Me.columnTitula = MyBase.Columns("Titula")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnGSMBr1 = MyBase.Columns("GSMBr1")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnAktivna = MyBase.Columns("Aktivna")
            Me.columnPozivniBroj = MyBase.Columns("PozivniBroj")
            Me.columnEXPR1 = MyBase.Columns("EXPR1")
            Me.columnImePrezime = MyBase.Columns("ImePrezime")
            Me.columnEXPR2 = MyBase.Columns("EXPR2")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnMob = MyBase.Columns("Mob")
            Me.columnFaxex = MyBase.Columns("Faxex")
            Me.columnPrezimeIme = MyBase.Columns("PrezimeIme")
            Me.columnTelefon = MyBase.Columns("Telefon")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDpodatka = New Global.System.Data.DataColumn("IDpodatka", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDpodatka)
            Me.columnIDkontakta = New Global.System.Data.DataColumn("IDkontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDkontakta)
            Me.columnID_PartnerKontaktOsoba = New Global.System.Data.DataColumn("ID_PartnerKontaktOsoba", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PartnerKontaktOsoba)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnPolozaj = New Global.System.Data.DataColumn("Polozaj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolozaj)
            Me.columnTitula = New Global.System.Data.DataColumn("Titula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitula)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnTelBr1 = New Global.System.Data.DataColumn("TelBr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelBr1)
            Me.columnGSMBr1 = New Global.System.Data.DataColumn("GSMBr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSMBr1)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnAktivna = New Global.System.Data.DataColumn("Aktivna", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktivna)
            Me.columnPozivniBroj = New Global.System.Data.DataColumn("PozivniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozivniBroj)
            Me.columnEXPR1 = New Global.System.Data.DataColumn("EXPR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPR1)
            Me.columnImePrezime = New Global.System.Data.DataColumn("ImePrezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImePrezime)
            Me.columnEXPR2 = New Global.System.Data.DataColumn("EXPR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPR2)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnMob = New Global.System.Data.DataColumn("Mob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMob)
            Me.columnFaxex = New Global.System.Data.DataColumn("Faxex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxex)
            Me.columnPrezimeIme = New Global.System.Data.DataColumn("PrezimeIme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezimeIme)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnIDpodatka.AutoIncrement = true
            Me.columnIDpodatka.AutoIncrementSeed = -1
            Me.columnIDpodatka.AutoIncrementStep = -1
            Me.columnIDpodatka.AllowDBNull = false
            Me.columnIDpodatka.ReadOnly = true
            Me.columnIDkontakta.AllowDBNull = false
            Me.columnID_PartnerKontaktOsoba.AllowDBNull = false
            Me.columnNapomena.MaxLength = 200
            Me.columnID_Partner.AutoIncrement = true
            Me.columnID_Partner.AutoIncrementSeed = -1
            Me.columnID_Partner.AutoIncrementStep = -1
            Me.columnID_Partner.AllowDBNull = false
            Me.columnID_Partner.ReadOnly = true
            Me.columnIme.MaxLength = 50
            Me.columnPrezime.AllowDBNull = false
            Me.columnPrezime.MaxLength = 50
            Me.columnPolozaj.MaxLength = 50
            Me.columnTitula.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnTelBr1.MaxLength = 50
            Me.columnGSMBr1.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnAktivna.AllowDBNull = false
            Me.columnPozivniBroj.MaxLength = 4
            Me.columnEXPR1.MaxLength = 5
            Me.columnImePrezime.ReadOnly = true
            Me.columnEXPR2.MaxLength = 150
            Me.columnTel.ReadOnly = true
            Me.columnMob.ReadOnly = true
            Me.columnFaxex.ReadOnly = true
            Me.columnPrezimeIme.ReadOnly = true
            Me.columnTelefon.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewvievOsobeKontaktiKontaktiRow() As vievOsobeKontaktiKontaktiRow
            Return CType(Me.NewRow,vievOsobeKontaktiKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vievOsobeKontaktiKontaktiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vievOsobeKontaktiKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.ImePrezimeColumn.Expression = "iif(isnull(titula,'')<>'',titula+', ','')+iif(isnull(ime,'')<>'',ime+' ','')+pre"& _
                "zime+iif(isnull(Polozaj,'')<>'',', '+polozaj,'')"
            Me.TelColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(expr1,'++')+') ' + telbr1"
            Me.MobColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+') ' + gsmbr1"
            Me.FaxexColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(EXPR1,'++')+') ' + fax"
            Me.PrezimeImeColumn.Expression = "prezime+ ' ' + isnull(Ime,'')"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vievOsobeKontaktiKontaktiRowChangedEvent) Is Nothing) Then
                RaiseEvent vievOsobeKontaktiKontaktiRowChanged(Me, New vievOsobeKontaktiKontaktiRowChangeEvent(CType(e.Row,vievOsobeKontaktiKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vievOsobeKontaktiKontaktiRowChangingEvent) Is Nothing) Then
                RaiseEvent vievOsobeKontaktiKontaktiRowChanging(Me, New vievOsobeKontaktiKontaktiRowChangeEvent(CType(e.Row,vievOsobeKontaktiKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vievOsobeKontaktiKontaktiRowDeletedEvent) Is Nothing) Then
                RaiseEvent vievOsobeKontaktiKontaktiRowDeleted(Me, New vievOsobeKontaktiKontaktiRowChangeEvent(CType(e.Row,vievOsobeKontaktiKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vievOsobeKontaktiKontaktiRowDeletingEvent) Is Nothing) Then
                RaiseEvent vievOsobeKontaktiKontaktiRowDeleting(Me, New vievOsobeKontaktiKontaktiRowChangeEvent(CType(e.Row,vievOsobeKontaktiKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovevievOsobeKontaktiKontaktiRow(ByVal row As vievOsobeKontaktiKontaktiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As VELLELOR_DatabaseDataSet = New VELLELOR_DatabaseDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vievOsobeKontaktiKontaktiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ViewBiljeskeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViewBiljeskeRow)
        
        Private columnID_BiljeskaKontakta As Global.System.Data.DataColumn
        
        Private columnID_kontakta As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnBiljeskaKontakta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ViewBiljeske"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ViewBiljeskeRow
            Get
                Return CType(Me.Rows(index),ViewBiljeskeRow)
            End Get
        End Property
        
        Public Event ViewBiljeskeRowChanging As ViewBiljeskeRowChangeEventHandler
        
        Public Event ViewBiljeskeRowChanged As ViewBiljeskeRowChangeEventHandler
        
        Public Event ViewBiljeskeRowDeleting As ViewBiljeskeRowChangeEventHandler
        
        Public Event ViewBiljeskeRowDeleted As ViewBiljeskeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddViewBiljeskeRow(ByVal row As ViewBiljeskeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddViewBiljeskeRow(ByVal parentviewKontaktiRowByviewKontakti_ViewBiljeske As viewKontaktiRow, ByVal Datum As Date, ByVal BiljeskaKontakta As String) As ViewBiljeskeRow
            Dim rowViewBiljeskeRow As ViewBiljeskeRow = CType(Me.NewRow,ViewBiljeskeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Datum, BiljeskaKontakta}
            If (Not (parentviewKontaktiRowByviewKontakti_ViewBiljeske) Is Nothing) Then
                columnValuesArray(1) = parentviewKontaktiRowByviewKontakti_ViewBiljeske(0)
            End If
            rowViewBiljeskeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowViewBiljeskeRow)
            Return rowViewBiljeskeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_BiljeskaKontakta(ByVal ID_BiljeskaKontakta As Long) As ViewBiljeskeRow
            Return CType(Me.Rows.Find(New Object() {ID_BiljeskaKontakta}),ViewBiljeskeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViewBiljeskeDataTable = CType(MyBase.Clone,ViewBiljeskeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViewBiljeskeDataTable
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
            Me.columnID_BiljeskaKontakta.AutoIncrementSeed = -1
            Me.columnID_BiljeskaKontakta.AutoIncrementStep = -1
            Me.columnID_BiljeskaKontakta.AllowDBNull = false
            Me.columnID_BiljeskaKontakta.ReadOnly = true
            Me.columnID_BiljeskaKontakta.Unique = true
            Me.columnID_kontakta.AllowDBNull = false
            Me.columnDatum.AllowDBNull = false
            Me.columnBiljeskaKontakta.AllowDBNull = false
            Me.columnBiljeskaKontakta.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewViewBiljeskeRow() As ViewBiljeskeRow
            Return CType(Me.NewRow,ViewBiljeskeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ViewBiljeskeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ViewBiljeskeRow)
        End Function
        
    End Class
    
End Class
