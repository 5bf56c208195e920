Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class viewPopisKontakata3BiljeskeDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewPopisKontakata3BiljeskeRow)
        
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
            attribute2.FixedValue = "viewPopisKontakata3BiljeskeDataTable"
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viewPopisKontakata3GlavniDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewPopisKontakata3GlavniRow)
        
        Private columnIDkontakta As Global.System.Data.DataColumn
        
        Private columnNazivProjekta As Global.System.Data.DataColumn
        
        Private columnProgramNaziv As Global.System.Data.DataColumn
        
        Private columnKategorijaNaziv As Global.System.Data.DataColumn
        
        Private columnDatumZadnjegKontakta As Global.System.Data.DataColumn
        
        Private columnDatumSljedecegKontakta As Global.System.Data.DataColumn
        
        Private columnPratiDjelatnikID As Global.System.Data.DataColumn
        
        Private columnImeDjelatnik As Global.System.Data.DataColumn
        
        Private columnPrezimeDjelatnik As Global.System.Data.DataColumn
        
        Private columnPartnerID As Global.System.Data.DataColumn
        
        Private columnNazivFirme As Global.System.Data.DataColumn
        
        Private columnUlicaKbr As Global.System.Data.DataColumn
        
        Private columnPostanskiBroj As Global.System.Data.DataColumn
        
        Private columnNazivGrada As Global.System.Data.DataColumn
        
        Private columnDrzava As Global.System.Data.DataColumn
        
        Private columnID_PartnerKontaktOsoba As Global.System.Data.DataColumn
        
        Private columnNapomenaPartner As Global.System.Data.DataColumn
        
        Private columnTitula As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnPolozaj As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnTelBr1 As Global.System.Data.DataColumn
        
        Private columnGSMBr1 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnAktivna As Global.System.Data.DataColumn
        
        Private columnNapomenaOsoba As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewPopisKontakata3Glavni"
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
        Public ReadOnly Property IDkontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDkontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivProjektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivProjekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgramNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KategorijaNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategorijaNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumZadnjegKontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumZadnjegKontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumSljedecegKontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumSljedecegKontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PratiDjelatnikIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPratiDjelatnikID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImeDjelatnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImeDjelatnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezimeDjelatnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezimeDjelatnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartnerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivFirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivFirme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UlicaKbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlicaKbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostanskiBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostanskiBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivGradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivGrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrzavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrzava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_PartnerKontaktOsobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PartnerKontaktOsoba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NapomenaPartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomenaPartner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitula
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
        Public ReadOnly Property PolozajColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolozaj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelBr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelBr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSMBr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSMBr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AktivnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktivna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NapomenaOsobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomenaOsoba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Overloads ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewPopisKontakata3GlavniRow
            Get
                Return CType(Me.Rows(index),viewPopisKontakata3GlavniRow)
            End Get
        End Property
        
        Public Event viewPopisKontakata3GlavniRowChanging As viewPopisKontakata3GlavniRowChangeEventHandler
        
        Public Event viewPopisKontakata3GlavniRowChanged As viewPopisKontakata3GlavniRowChangeEventHandler
        
        Public Event viewPopisKontakata3GlavniRowDeleting As viewPopisKontakata3GlavniRowChangeEventHandler
        
        Public Event viewPopisKontakata3GlavniRowDeleted As viewPopisKontakata3GlavniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewPopisKontakata3GlavniRow(ByVal row As viewPopisKontakata3GlavniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewPopisKontakata3GlavniRow( _
                    ByVal NazivProjekta As String,  _
                    ByVal ProgramNaziv As String,  _
                    ByVal KategorijaNaziv As String,  _
                    ByVal DatumZadnjegKontakta As Date,  _
                    ByVal DatumSljedecegKontakta As Date,  _
                    ByVal PratiDjelatnikID As Long,  _
                    ByVal ImeDjelatnik As String,  _
                    ByVal PrezimeDjelatnik As String,  _
                    ByVal PartnerID As Long,  _
                    ByVal NazivFirme As String,  _
                    ByVal UlicaKbr As String,  _
                    ByVal PostanskiBroj As String,  _
                    ByVal NazivGrada As String,  _
                    ByVal Drzava As String,  _
                    ByVal ID_PartnerKontaktOsoba As Long,  _
                    ByVal NapomenaPartner As String,  _
                    ByVal Titula As String,  _
                    ByVal Ime As String,  _
                    ByVal Prezime As String,  _
                    ByVal Polozaj As String,  _
                    ByVal Email As String,  _
                    ByVal TelBr1 As String,  _
                    ByVal GSMBr1 As String,  _
                    ByVal Fax As String,  _
                    ByVal Aktivna As Boolean,  _
                    ByVal NapomenaOsoba As String) As viewPopisKontakata3GlavniRow
            Dim rowviewPopisKontakata3GlavniRow As viewPopisKontakata3GlavniRow = CType(Me.NewRow,viewPopisKontakata3GlavniRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivProjekta, ProgramNaziv, KategorijaNaziv, DatumZadnjegKontakta, DatumSljedecegKontakta, PratiDjelatnikID, ImeDjelatnik, PrezimeDjelatnik, PartnerID, NazivFirme, UlicaKbr, PostanskiBroj, NazivGrada, Drzava, ID_PartnerKontaktOsoba, NapomenaPartner, Titula, Ime, Prezime, Polozaj, Email, TelBr1, GSMBr1, Fax, Aktivna, NapomenaOsoba}
            rowviewPopisKontakata3GlavniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewPopisKontakata3GlavniRow)
            Return rowviewPopisKontakata3GlavniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDkontakta(ByVal IDkontakta As Long) As viewPopisKontakata3GlavniRow
            Return CType(Me.Rows.Find(New Object() {IDkontakta}),viewPopisKontakata3GlavniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewPopisKontakata3GlavniDataTable = CType(MyBase.Clone,viewPopisKontakata3GlavniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewPopisKontakata3GlavniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDkontakta = MyBase.Columns("IDkontakta")
            Me.columnNazivProjekta = MyBase.Columns("NazivProjekta")
            Me.columnProgramNaziv = MyBase.Columns("ProgramNaziv")
            Me.columnKategorijaNaziv = MyBase.Columns("KategorijaNaziv")
            Me.columnDatumZadnjegKontakta = MyBase.Columns("DatumZadnjegKontakta")
            Me.columnDatumSljedecegKontakta = MyBase.Columns("DatumSljedecegKontakta")
            Me.columnPratiDjelatnikID = MyBase.Columns("PratiDjelatnikID")
            Me.columnImeDjelatnik = MyBase.Columns("ImeDjelatnik")
            Me.columnPrezimeDjelatnik = MyBase.Columns("PrezimeDjelatnik")
            Me.columnPartnerID = MyBase.Columns("PartnerID")
            Me.columnNazivFirme = MyBase.Columns("NazivFirme")
            Me.columnUlicaKbr = MyBase.Columns("UlicaKbr")
            Me.columnPostanskiBroj = MyBase.Columns("PostanskiBroj")
            Me.columnNazivGrada = MyBase.Columns("NazivGrada")
            Me.columnDrzava = MyBase.Columns("Drzava")
            Me.columnID_PartnerKontaktOsoba = MyBase.Columns("ID_PartnerKontaktOsoba")
            Me.columnNapomenaPartner = MyBase.Columns("NapomenaPartner")
            Me.columnTitula = MyBase.Columns("Titula")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnPolozaj = MyBase.Columns("Polozaj")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnGSMBr1 = MyBase.Columns("GSMBr1")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnAktivna = MyBase.Columns("Aktivna")
            Me.columnNapomenaOsoba = MyBase.Columns("NapomenaOsoba")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDkontakta = New Global.System.Data.DataColumn("IDkontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDkontakta)
            Me.columnNazivProjekta = New Global.System.Data.DataColumn("NazivProjekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivProjekta)
            Me.columnProgramNaziv = New Global.System.Data.DataColumn("ProgramNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramNaziv)
            Me.columnKategorijaNaziv = New Global.System.Data.DataColumn("KategorijaNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorijaNaziv)
            Me.columnDatumZadnjegKontakta = New Global.System.Data.DataColumn("DatumZadnjegKontakta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZadnjegKontakta)
            Me.columnDatumSljedecegKontakta = New Global.System.Data.DataColumn("DatumSljedecegKontakta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumSljedecegKontakta)
            Me.columnPratiDjelatnikID = New Global.System.Data.DataColumn("PratiDjelatnikID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPratiDjelatnikID)
            Me.columnImeDjelatnik = New Global.System.Data.DataColumn("ImeDjelatnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImeDjelatnik)
            Me.columnPrezimeDjelatnik = New Global.System.Data.DataColumn("PrezimeDjelatnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezimeDjelatnik)
            Me.columnPartnerID = New Global.System.Data.DataColumn("PartnerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerID)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
            Me.columnUlicaKbr = New Global.System.Data.DataColumn("UlicaKbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlicaKbr)
            Me.columnPostanskiBroj = New Global.System.Data.DataColumn("PostanskiBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostanskiBroj)
            Me.columnNazivGrada = New Global.System.Data.DataColumn("NazivGrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivGrada)
            Me.columnDrzava = New Global.System.Data.DataColumn("Drzava", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzava)
            Me.columnID_PartnerKontaktOsoba = New Global.System.Data.DataColumn("ID_PartnerKontaktOsoba", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PartnerKontaktOsoba)
            Me.columnNapomenaPartner = New Global.System.Data.DataColumn("NapomenaPartner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomenaPartner)
            Me.columnTitula = New Global.System.Data.DataColumn("Titula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitula)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnPolozaj = New Global.System.Data.DataColumn("Polozaj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolozaj)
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
            Me.columnNapomenaOsoba = New Global.System.Data.DataColumn("NapomenaOsoba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomenaOsoba)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDkontakta}, true))
            Me.columnIDkontakta.AutoIncrement = true
            Me.columnIDkontakta.AllowDBNull = false
            Me.columnIDkontakta.ReadOnly = true
            Me.columnIDkontakta.Unique = true
            Me.columnNazivProjekta.MaxLength = 50
            Me.columnProgramNaziv.MaxLength = 100
            Me.columnKategorijaNaziv.MaxLength = 100
            Me.columnPratiDjelatnikID.AllowDBNull = false
            Me.columnImeDjelatnik.MaxLength = 100
            Me.columnPrezimeDjelatnik.MaxLength = 100
            Me.columnPartnerID.AllowDBNull = false
            Me.columnNazivFirme.MaxLength = 100
            Me.columnUlicaKbr.MaxLength = 150
            Me.columnPostanskiBroj.MaxLength = 10
            Me.columnNazivGrada.MaxLength = 100
            Me.columnDrzava.MaxLength = 100
            Me.columnNapomenaPartner.MaxLength = 300
            Me.columnTitula.MaxLength = 50
            Me.columnIme.MaxLength = 50
            Me.columnPrezime.MaxLength = 50
            Me.columnPolozaj.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnTelBr1.MaxLength = 50
            Me.columnGSMBr1.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnNapomenaOsoba.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewPopisKontakata3GlavniRow() As viewPopisKontakata3GlavniRow
            Return CType(Me.NewRow,viewPopisKontakata3GlavniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewPopisKontakata3GlavniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewPopisKontakata3GlavniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewPopisKontakata3GlavniRowChangedEvent) Is Nothing) Then
                RaiseEvent viewPopisKontakata3GlavniRowChanged(Me, New viewPopisKontakata3GlavniRowChangeEvent(CType(e.Row,viewPopisKontakata3GlavniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewPopisKontakata3GlavniRowChangingEvent) Is Nothing) Then
                RaiseEvent viewPopisKontakata3GlavniRowChanging(Me, New viewPopisKontakata3GlavniRowChangeEvent(CType(e.Row,viewPopisKontakata3GlavniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewPopisKontakata3GlavniRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewPopisKontakata3GlavniRowDeleted(Me, New viewPopisKontakata3GlavniRowChangeEvent(CType(e.Row,viewPopisKontakata3GlavniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewPopisKontakata3GlavniRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewPopisKontakata3GlavniRowDeleting(Me, New viewPopisKontakata3GlavniRowChangeEvent(CType(e.Row,viewPopisKontakata3GlavniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewPopisKontakata3GlavniRow(ByVal row As viewPopisKontakata3GlavniRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
