Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ViewBiljeskeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViewBiljeskeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ViewBiljeskeRowChangedEvent) Is Nothing) Then
                RaiseEvent ViewBiljeskeRowChanged(Me, New ViewBiljeskeRowChangeEvent(CType(e.Row,ViewBiljeskeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ViewBiljeskeRowChangingEvent) Is Nothing) Then
                RaiseEvent ViewBiljeskeRowChanging(Me, New ViewBiljeskeRowChangeEvent(CType(e.Row,ViewBiljeskeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ViewBiljeskeRowDeletedEvent) Is Nothing) Then
                RaiseEvent ViewBiljeskeRowDeleted(Me, New ViewBiljeskeRowChangeEvent(CType(e.Row,ViewBiljeskeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ViewBiljeskeRowDeletingEvent) Is Nothing) Then
                RaiseEvent ViewBiljeskeRowDeleting(Me, New ViewBiljeskeRowChangeEvent(CType(e.Row,ViewBiljeskeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveViewBiljeskeRow(ByVal row As ViewBiljeskeRow)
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
            attribute2.FixedValue = "ViewBiljeskeDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class viewImenikKontaktOsobaDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewImenikKontaktOsobaRow)
        
        Private columnID_Partner As Global.System.Data.DataColumn
        
        Private columnNazivFirme As Global.System.Data.DataColumn
        
        Private columnUlicaKbr As Global.System.Data.DataColumn
        
        Private columnID_Djelatnost As Global.System.Data.DataColumn
        
        Private columnDobavljac As Global.System.Data.DataColumn
        
        Private columnKupac As Global.System.Data.DataColumn
        
        Private columnObrt As Global.System.Data.DataColumn
        
        Private columnID_Grad As Global.System.Data.DataColumn
        
        Private columnNazivGrada As Global.System.Data.DataColumn
        
        Private columnPozivniBroj As Global.System.Data.DataColumn
        
        Private columnID_Drzava As Global.System.Data.DataColumn
        
        Private columnDrzava As Global.System.Data.DataColumn
        
        Private columnEXPR1 As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnTitula As Global.System.Data.DataColumn
        
        Private columnPolozaj As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnTelBr1 As Global.System.Data.DataColumn
        
        Private columnGSMBr1 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnAktivna As Global.System.Data.DataColumn
        
        Private columnPostanskiBroj As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewImenikKontaktOsoba"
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
        Public ReadOnly Property UlicaKbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlicaKbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_DjelatnostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Djelatnost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DobavljacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDobavljac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KupacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKupac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObrt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_GradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Grad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivGradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivGrada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PozivniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozivniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_DrzavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Drzava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrzavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrzava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPR1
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
        Public ReadOnly Property TitulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitula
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
        Public ReadOnly Property PostanskiBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostanskiBroj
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewImenikKontaktOsobaRow
            Get
                Return CType(Me.Rows(index),viewImenikKontaktOsobaRow)
            End Get
        End Property
        
        Public Event viewImenikKontaktOsobaRowChanging As viewImenikKontaktOsobaRowChangeEventHandler
        
        Public Event viewImenikKontaktOsobaRowChanged As viewImenikKontaktOsobaRowChangeEventHandler
        
        Public Event viewImenikKontaktOsobaRowDeleting As viewImenikKontaktOsobaRowChangeEventHandler
        
        Public Event viewImenikKontaktOsobaRowDeleted As viewImenikKontaktOsobaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewImenikKontaktOsobaRow(ByVal row As viewImenikKontaktOsobaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewImenikKontaktOsobaRow(ByVal NazivFirme As String, ByVal UlicaKbr As String, ByVal ID_Djelatnost As Long, ByVal Dobavljac As Boolean, ByVal Kupac As Boolean, ByVal Obrt As Boolean, ByVal NazivGrada As String, ByVal PozivniBroj As String, ByVal Drzava As String, ByVal EXPR1 As String, ByVal Ime As String, ByVal Prezime As String, ByVal Titula As String, ByVal Polozaj As String, ByVal Email As String, ByVal TelBr1 As String, ByVal GSMBr1 As String, ByVal Fax As String, ByVal Aktivna As Boolean, ByVal PostanskiBroj As String) As viewImenikKontaktOsobaRow
            Dim rowviewImenikKontaktOsobaRow As viewImenikKontaktOsobaRow = CType(Me.NewRow,viewImenikKontaktOsobaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivFirme, UlicaKbr, ID_Djelatnost, Dobavljac, Kupac, Obrt, Nothing, NazivGrada, PozivniBroj, Nothing, Drzava, EXPR1, Ime, Prezime, Titula, Polozaj, Email, TelBr1, GSMBr1, Fax, Aktivna, PostanskiBroj}
            rowviewImenikKontaktOsobaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewImenikKontaktOsobaRow)
            Return rowviewImenikKontaktOsobaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewImenikKontaktOsobaDataTable = CType(MyBase.Clone,viewImenikKontaktOsobaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewImenikKontaktOsobaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnNazivFirme = MyBase.Columns("NazivFirme")
            Me.columnUlicaKbr = MyBase.Columns("UlicaKbr")
            Me.columnID_Djelatnost = MyBase.Columns("ID_Djelatnost")
            Me.columnDobavljac = MyBase.Columns("Dobavljac")
            Me.columnKupac = MyBase.Columns("Kupac")
            Me.columnObrt = MyBase.Columns("Obrt")
            Me.columnID_Grad = MyBase.Columns("ID_Grad")
            Me.columnNazivGrada = MyBase.Columns("NazivGrada")
            Me.columnPozivniBroj = MyBase.Columns("PozivniBroj")
            Me.columnID_Drzava = MyBase.Columns("ID_Drzava")
            Me.columnDrzava = MyBase.Columns("Drzava")
            Me.columnEXPR1 = MyBase.Columns("EXPR1")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnTitula = MyBase.Columns("Titula")
            Me.columnPolozaj = MyBase.Columns("Polozaj")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnGSMBr1 = MyBase.Columns("GSMBr1")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnAktivna = MyBase.Columns("Aktivna")
            Me.columnPostanskiBroj = MyBase.Columns("PostanskiBroj")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
            Me.columnUlicaKbr = New Global.System.Data.DataColumn("UlicaKbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlicaKbr)
            Me.columnID_Djelatnost = New Global.System.Data.DataColumn("ID_Djelatnost", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Djelatnost)
            Me.columnDobavljac = New Global.System.Data.DataColumn("Dobavljac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobavljac)
            Me.columnKupac = New Global.System.Data.DataColumn("Kupac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKupac)
            Me.columnObrt = New Global.System.Data.DataColumn("Obrt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObrt)
            Me.columnID_Grad = New Global.System.Data.DataColumn("ID_Grad", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Grad)
            Me.columnNazivGrada = New Global.System.Data.DataColumn("NazivGrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivGrada)
            Me.columnPozivniBroj = New Global.System.Data.DataColumn("PozivniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozivniBroj)
            Me.columnID_Drzava = New Global.System.Data.DataColumn("ID_Drzava", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Drzava)
            Me.columnDrzava = New Global.System.Data.DataColumn("Drzava", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzava)
            Me.columnEXPR1 = New Global.System.Data.DataColumn("EXPR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPR1)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnTitula = New Global.System.Data.DataColumn("Titula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitula)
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
            Me.columnPostanskiBroj = New Global.System.Data.DataColumn("PostanskiBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostanskiBroj)
            Me.columnID_Partner.AutoIncrement = true
            Me.columnID_Partner.AutoIncrementSeed = -1
            Me.columnID_Partner.AutoIncrementStep = -1
            Me.columnID_Partner.AllowDBNull = false
            Me.columnID_Partner.ReadOnly = true
            Me.columnNazivFirme.AllowDBNull = false
            Me.columnNazivFirme.MaxLength = 100
            Me.columnUlicaKbr.MaxLength = 150
            Me.columnID_Djelatnost.AllowDBNull = false
            Me.columnID_Grad.AutoIncrement = true
            Me.columnID_Grad.AutoIncrementSeed = -1
            Me.columnID_Grad.AutoIncrementStep = -1
            Me.columnID_Grad.AllowDBNull = false
            Me.columnID_Grad.ReadOnly = true
            Me.columnNazivGrada.AllowDBNull = false
            Me.columnNazivGrada.MaxLength = 100
            Me.columnPozivniBroj.MaxLength = 5
            Me.columnID_Drzava.AutoIncrement = true
            Me.columnID_Drzava.AutoIncrementSeed = -1
            Me.columnID_Drzava.AutoIncrementStep = -1
            Me.columnID_Drzava.AllowDBNull = false
            Me.columnID_Drzava.ReadOnly = true
            Me.columnDrzava.AllowDBNull = false
            Me.columnDrzava.MaxLength = 100
            Me.columnEXPR1.MaxLength = 4
            Me.columnIme.MaxLength = 50
            Me.columnPrezime.AllowDBNull = false
            Me.columnPrezime.MaxLength = 50
            Me.columnTitula.MaxLength = 50
            Me.columnPolozaj.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnTelBr1.MaxLength = 50
            Me.columnGSMBr1.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnAktivna.AllowDBNull = false
            Me.columnPostanskiBroj.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewImenikKontaktOsobaRow() As viewImenikKontaktOsobaRow
            Return CType(Me.NewRow,viewImenikKontaktOsobaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewImenikKontaktOsobaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewImenikKontaktOsobaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewImenikKontaktOsobaRowChangedEvent) Is Nothing) Then
                RaiseEvent viewImenikKontaktOsobaRowChanged(Me, New viewImenikKontaktOsobaRowChangeEvent(CType(e.Row,viewImenikKontaktOsobaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewImenikKontaktOsobaRowChangingEvent) Is Nothing) Then
                RaiseEvent viewImenikKontaktOsobaRowChanging(Me, New viewImenikKontaktOsobaRowChangeEvent(CType(e.Row,viewImenikKontaktOsobaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewImenikKontaktOsobaRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewImenikKontaktOsobaRowDeleted(Me, New viewImenikKontaktOsobaRowChangeEvent(CType(e.Row,viewImenikKontaktOsobaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewImenikKontaktOsobaRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewImenikKontaktOsobaRowDeleting(Me, New viewImenikKontaktOsobaRowChangeEvent(CType(e.Row,viewImenikKontaktOsobaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewImenikKontaktOsobaRow(ByVal row As viewImenikKontaktOsobaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
