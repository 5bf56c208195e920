Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewKontaktOsobaPartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewKontaktOsobaPartnerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_PartnerKontaktOsoba = New Global.System.Data.DataColumn("ID_PartnerKontaktOsoba", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PartnerKontaktOsoba)
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnTelBr1 = New Global.System.Data.DataColumn("TelBr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelBr1)
            Me.columnGSMBr1 = New Global.System.Data.DataColumn("GSMBr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSMBr1)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPozivniBroj = New Global.System.Data.DataColumn("PozivniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozivniBroj)
            Me.columnPozivniGrad = New Global.System.Data.DataColumn("PozivniGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozivniGrad)
            Me.columnImePrezime = New Global.System.Data.DataColumn("ImePrezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImePrezime)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnAktivna = New Global.System.Data.DataColumn("Aktivna", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktivna)
            Me.columnPolozaj = New Global.System.Data.DataColumn("Polozaj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolozaj)
            Me.columnTitula = New Global.System.Data.DataColumn("Titula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitula)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnFaxEx = New Global.System.Data.DataColumn("FaxEx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxEx)
            Me.columnMobitel = New Global.System.Data.DataColumn("Mobitel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobitel)
            Me.columnPrezimeIme = New Global.System.Data.DataColumn("PrezimeIme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezimeIme)
            Me.columnAll = New Global.System.Data.DataColumn("All", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAll)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_PartnerKontaktOsoba}, true))
            Me.columnID_PartnerKontaktOsoba.AutoIncrement = true
            Me.columnID_PartnerKontaktOsoba.AllowDBNull = false
            Me.columnID_PartnerKontaktOsoba.ReadOnly = true
            Me.columnID_PartnerKontaktOsoba.Unique = true
            Me.columnID_Partner.AllowDBNull = false
            Me.columnEmail.MaxLength = 100
            Me.columnTelBr1.ReadOnly = false
            Me.columnGSMBr1.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnPrezime.AllowDBNull = false
            Me.columnPrezime.MaxLength = 50
            Me.columnIme.MaxLength = 50
            Me.columnPozivniBroj.MaxLength = 4
            Me.columnPozivniGrad.MaxLength = 5
            Me.columnImePrezime.ReadOnly = true
            Me.columnNapomena.MaxLength = 150
            Me.columnAktivna.AllowDBNull = false
            Me.columnPolozaj.MaxLength = 50
            Me.columnTitula.MaxLength = 50
            Me.columnTelefon.ReadOnly = true
            Me.columnFaxEx.ReadOnly = true
            Me.columnMobitel.ReadOnly = true
            Me.columnPrezimeIme.ReadOnly = true
            Me.columnAll.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewKontaktOsobaPartnerRow() As viewKontaktOsobaPartnerRow
            Return CType(Me.NewRow,viewKontaktOsobaPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewKontaktOsobaPartnerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewKontaktOsobaPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.ImePrezimeColumn.Expression = "isnull(Ime,' ') + ' ' + isnull(Prezime,'')"
            Me.TelefonColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(PozivniGrad,'++')+') ' + telbr1"
            Me.FaxExColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(PozivniGrad,'++')+') ' + fax"
            Me.MobitelColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+') ' + gsmbr1"
            Me.PrezimeImeColumn.Expression = "isnull(Prezime,'') + ' ' + isnull(Ime,' ') "
            Me.AllColumn.Expression = "iif(isnull(titula,'')<>'',titula+', ','')+prezimeime+iif(isnull(Polozaj,'')<>'',', '+polozaj,'"& _ 
                "')"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewKontaktOsobaPartnerRowChangedEvent) Is Nothing) Then
                RaiseEvent viewKontaktOsobaPartnerRowChanged(Me, New viewKontaktOsobaPartnerRowChangeEvent(CType(e.Row,viewKontaktOsobaPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewKontaktOsobaPartnerRowChangingEvent) Is Nothing) Then
                RaiseEvent viewKontaktOsobaPartnerRowChanging(Me, New viewKontaktOsobaPartnerRowChangeEvent(CType(e.Row,viewKontaktOsobaPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewKontaktOsobaPartnerRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewKontaktOsobaPartnerRowDeleted(Me, New viewKontaktOsobaPartnerRowChangeEvent(CType(e.Row,viewKontaktOsobaPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewKontaktOsobaPartnerRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewKontaktOsobaPartnerRowDeleting(Me, New viewKontaktOsobaPartnerRowChangeEvent(CType(e.Row,viewKontaktOsobaPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewKontaktOsobaPartnerRow(ByVal row As viewKontaktOsobaPartnerRow)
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
            attribute2.FixedValue = "viewKontaktOsobaPartnerDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viewKontaktPartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewKontaktPartnerRow)
        
        Private columnID_Partner As Global.System.Data.DataColumn
        
        Private columnNazivFirme As Global.System.Data.DataColumn
        
        Private columnPostanskiBroj As Global.System.Data.DataColumn
        
        Private columnUlicaKbr As Global.System.Data.DataColumn
        
        Private columnDrzava As Global.System.Data.DataColumn
        
        Private columnNazivGrada As Global.System.Data.DataColumn
        
        Private columnDrzavaSkraceno As Global.System.Data.DataColumn
        
        Private columnID_Drzava As Global.System.Data.DataColumn
        
        Private columnID_Grad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewKontaktPartner"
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
        Public ReadOnly Property ID_PartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Partner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivFirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivFirme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostanskiBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostanskiBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UlicaKbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlicaKbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrzavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrzava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivGradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivGrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrzavaSkracenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrzavaSkraceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_DrzavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Drzava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_GradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Grad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewKontaktPartnerRow
            Get
                Return CType(Me.Rows(index),viewKontaktPartnerRow)
            End Get
        End Property
        
        Public Event viewKontaktPartnerRowChanging As viewKontaktPartnerRowChangeEventHandler
        
        Public Event viewKontaktPartnerRowChanged As viewKontaktPartnerRowChangeEventHandler
        
        Public Event viewKontaktPartnerRowDeleting As viewKontaktPartnerRowChangeEventHandler
        
        Public Event viewKontaktPartnerRowDeleted As viewKontaktPartnerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewKontaktPartnerRow(ByVal row As viewKontaktPartnerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewKontaktPartnerRow(ByVal NazivFirme As String, ByVal PostanskiBroj As String, ByVal UlicaKbr As String, ByVal Drzava As String, ByVal NazivGrada As String, ByVal DrzavaSkraceno As String, ByVal ID_Drzava As Long, ByVal ID_Grad As Long) As viewKontaktPartnerRow
            Dim rowviewKontaktPartnerRow As viewKontaktPartnerRow = CType(Me.NewRow,viewKontaktPartnerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivFirme, PostanskiBroj, UlicaKbr, Drzava, NazivGrada, DrzavaSkraceno, ID_Drzava, ID_Grad}
            rowviewKontaktPartnerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewKontaktPartnerRow)
            Return rowviewKontaktPartnerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Partner(ByVal ID_Partner As Long) As viewKontaktPartnerRow
            Return CType(Me.Rows.Find(New Object() {ID_Partner}),viewKontaktPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewKontaktPartnerDataTable = CType(MyBase.Clone,viewKontaktPartnerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewKontaktPartnerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnNazivFirme = MyBase.Columns("NazivFirme")
            Me.columnPostanskiBroj = MyBase.Columns("PostanskiBroj")
            Me.columnUlicaKbr = MyBase.Columns("UlicaKbr")
            Me.columnDrzava = MyBase.Columns("Drzava")
            Me.columnNazivGrada = MyBase.Columns("NazivGrada")
            Me.columnDrzavaSkraceno = MyBase.Columns("DrzavaSkraceno")
            Me.columnID_Drzava = MyBase.Columns("ID_Drzava")
            Me.columnID_Grad = MyBase.Columns("ID_Grad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
            Me.columnPostanskiBroj = New Global.System.Data.DataColumn("PostanskiBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostanskiBroj)
            Me.columnUlicaKbr = New Global.System.Data.DataColumn("UlicaKbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlicaKbr)
            Me.columnDrzava = New Global.System.Data.DataColumn("Drzava", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzava)
            Me.columnNazivGrada = New Global.System.Data.DataColumn("NazivGrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivGrada)
            Me.columnDrzavaSkraceno = New Global.System.Data.DataColumn("DrzavaSkraceno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzavaSkraceno)
            Me.columnID_Drzava = New Global.System.Data.DataColumn("ID_Drzava", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Drzava)
            Me.columnID_Grad = New Global.System.Data.DataColumn("ID_Grad", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Grad)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Partner}, true))
            Me.columnID_Partner.AutoIncrement = true
            Me.columnID_Partner.AllowDBNull = false
            Me.columnID_Partner.ReadOnly = true
            Me.columnID_Partner.Unique = true
            Me.columnNazivFirme.AllowDBNull = false
            Me.columnNazivFirme.MaxLength = 100
            Me.columnPostanskiBroj.MaxLength = 10
            Me.columnUlicaKbr.MaxLength = 150
            Me.columnDrzava.AllowDBNull = false
            Me.columnDrzava.MaxLength = 100
            Me.columnNazivGrada.AllowDBNull = false
            Me.columnNazivGrada.MaxLength = 100
            Me.columnDrzavaSkraceno.AllowDBNull = false
            Me.columnDrzavaSkraceno.MaxLength = 3
            Me.columnID_Drzava.AllowDBNull = false
            Me.columnID_Grad.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewKontaktPartnerRow() As viewKontaktPartnerRow
            Return CType(Me.NewRow,viewKontaktPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewKontaktPartnerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewKontaktPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewKontaktPartnerRowChangedEvent) Is Nothing) Then
                RaiseEvent viewKontaktPartnerRowChanged(Me, New viewKontaktPartnerRowChangeEvent(CType(e.Row,viewKontaktPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewKontaktPartnerRowChangingEvent) Is Nothing) Then
                RaiseEvent viewKontaktPartnerRowChanging(Me, New viewKontaktPartnerRowChangeEvent(CType(e.Row,viewKontaktPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewKontaktPartnerRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewKontaktPartnerRowDeleted(Me, New viewKontaktPartnerRowChangeEvent(CType(e.Row,viewKontaktPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewKontaktPartnerRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewKontaktPartnerRowDeleting(Me, New viewKontaktPartnerRowChangeEvent(CType(e.Row,viewKontaktPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewKontaktPartnerRow(ByVal row As viewKontaktPartnerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
