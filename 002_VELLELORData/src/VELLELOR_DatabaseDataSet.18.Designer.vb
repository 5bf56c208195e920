Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewKontaktiUperiodu1DataTable
        Inherits Global.System.Data.TypedTableBase(Of viewKontaktiUperiodu1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewKontaktiUperiodu1Row(ByVal NazivProjekta As String, ByVal NazivFirme As String, ByVal DatumZadnjegKontakta As Date, ByVal DatumSljedecegKontakta As Date, ByVal Ime As String, ByVal Prezime As String) As viewKontaktiUperiodu1Row
            Dim rowviewKontaktiUperiodu1Row As viewKontaktiUperiodu1Row = CType(Me.NewRow,viewKontaktiUperiodu1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivProjekta, NazivFirme, DatumZadnjegKontakta, DatumSljedecegKontakta, Ime, Prezime, Nothing}
            rowviewKontaktiUperiodu1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewKontaktiUperiodu1Row)
            Return rowviewKontaktiUperiodu1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewKontaktiUperiodu1DataTable = CType(MyBase.Clone,viewKontaktiUperiodu1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewKontaktiUperiodu1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDkontakta = MyBase.Columns("IDkontakta")
            Me.columnNazivProjekta = MyBase.Columns("NazivProjekta")
            Me.columnNazivFirme = MyBase.Columns("NazivFirme")
            Me.columnDatumZadnjegKontakta = MyBase.Columns("DatumZadnjegKontakta")
            Me.columnDatumSljedecegKontakta = MyBase.Columns("DatumSljedecegKontakta")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnID_Djelatnik = MyBase.Columns("ID_Djelatnik")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDkontakta = New Global.System.Data.DataColumn("IDkontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDkontakta)
            Me.columnNazivProjekta = New Global.System.Data.DataColumn("NazivProjekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivProjekta)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
            Me.columnDatumZadnjegKontakta = New Global.System.Data.DataColumn("DatumZadnjegKontakta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZadnjegKontakta)
            Me.columnDatumSljedecegKontakta = New Global.System.Data.DataColumn("DatumSljedecegKontakta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumSljedecegKontakta)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnID_Djelatnik = New Global.System.Data.DataColumn("ID_Djelatnik", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Djelatnik)
            Me.columnIDkontakta.AutoIncrement = true
            Me.columnIDkontakta.AllowDBNull = false
            Me.columnIDkontakta.ReadOnly = true
            Me.columnNazivProjekta.MaxLength = 50
            Me.columnNazivFirme.AllowDBNull = false
            Me.columnNazivFirme.MaxLength = 100
            Me.columnIme.AllowDBNull = false
            Me.columnIme.MaxLength = 100
            Me.columnPrezime.AllowDBNull = false
            Me.columnPrezime.MaxLength = 100
            Me.columnID_Djelatnik.AutoIncrement = true
            Me.columnID_Djelatnik.AllowDBNull = false
            Me.columnID_Djelatnik.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewKontaktiUperiodu1Row() As viewKontaktiUperiodu1Row
            Return CType(Me.NewRow,viewKontaktiUperiodu1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewKontaktiUperiodu1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewKontaktiUperiodu1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent viewKontaktiUperiodu1RowChanged(Me, New viewKontaktiUperiodu1RowChangeEvent(CType(e.Row,viewKontaktiUperiodu1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent viewKontaktiUperiodu1RowChanging(Me, New viewKontaktiUperiodu1RowChangeEvent(CType(e.Row,viewKontaktiUperiodu1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent viewKontaktiUperiodu1RowDeleted(Me, New viewKontaktiUperiodu1RowChangeEvent(CType(e.Row,viewKontaktiUperiodu1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent viewKontaktiUperiodu1RowDeleting(Me, New viewKontaktiUperiodu1RowChangeEvent(CType(e.Row,viewKontaktiUperiodu1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewKontaktiUperiodu1Row(ByVal row As viewKontaktiUperiodu1Row)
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
            attribute2.FixedValue = "viewKontaktiUperiodu1DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class viewKontaktOsobaPartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewKontaktOsobaPartnerRow)
        
        Private columnID_PartnerKontaktOsoba As Global.System.Data.DataColumn
        
        Private columnID_Partner As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnTelBr1 As Global.System.Data.DataColumn
        
        Private columnGSMBr1 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPozivniBroj As Global.System.Data.DataColumn
        
        Private columnPozivniGrad As Global.System.Data.DataColumn
        
        Private columnImePrezime As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        Private columnAktivna As Global.System.Data.DataColumn
        
        Private columnPolozaj As Global.System.Data.DataColumn
        
        Private columnTitula As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnFaxEx As Global.System.Data.DataColumn
        
        Private columnMobitel As Global.System.Data.DataColumn
        
        Private columnPrezimeIme As Global.System.Data.DataColumn
        
        Private columnAll As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "viewKontaktOsobaPartner"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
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
        Public ReadOnly Property ID_PartnerKontaktOsobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PartnerKontaktOsoba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_PartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Partner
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
        Public ReadOnly Property PrezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PozivniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozivniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PozivniGradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozivniGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImePrezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImePrezime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AktivnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktivna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolozajColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolozaj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxExColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxEx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MobitelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobitel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezimeImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezimeIme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAll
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewKontaktOsobaPartnerRow
            Get
                Return CType(Me.Rows(index),viewKontaktOsobaPartnerRow)
            End Get
        End Property
        
        Public Event viewKontaktOsobaPartnerRowChanging As viewKontaktOsobaPartnerRowChangeEventHandler
        
        Public Event viewKontaktOsobaPartnerRowChanged As viewKontaktOsobaPartnerRowChangeEventHandler
        
        Public Event viewKontaktOsobaPartnerRowDeleting As viewKontaktOsobaPartnerRowChangeEventHandler
        
        Public Event viewKontaktOsobaPartnerRowDeleted As viewKontaktOsobaPartnerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewKontaktOsobaPartnerRow(ByVal row As viewKontaktOsobaPartnerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewKontaktOsobaPartnerRow(ByVal parentviewAdresarPartnera1RowByviewAdresarPartnera1_viewKontaktOsobaPartner As viewAdresarPartnera1Row, ByVal Email As String, ByVal TelBr1 As String, ByVal GSMBr1 As String, ByVal Fax As String, ByVal Prezime As String, ByVal Ime As String, ByVal PozivniBroj As String, ByVal PozivniGrad As String, ByVal ImePrezime As String, ByVal Napomena As String, ByVal Aktivna As Boolean, ByVal Polozaj As String, ByVal Titula As String, ByVal Telefon As String, ByVal FaxEx As String, ByVal Mobitel As String, ByVal PrezimeIme As String, ByVal All As String) As viewKontaktOsobaPartnerRow
            Dim rowviewKontaktOsobaPartnerRow As viewKontaktOsobaPartnerRow = CType(Me.NewRow,viewKontaktOsobaPartnerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Email, TelBr1, GSMBr1, Fax, Prezime, Ime, PozivniBroj, PozivniGrad, ImePrezime, Napomena, Aktivna, Polozaj, Titula, Telefon, FaxEx, Mobitel, PrezimeIme, All}
            If (Not (parentviewAdresarPartnera1RowByviewAdresarPartnera1_viewKontaktOsobaPartner) Is Nothing) Then
                columnValuesArray(1) = parentviewAdresarPartnera1RowByviewAdresarPartnera1_viewKontaktOsobaPartner(0)
            End If
            rowviewKontaktOsobaPartnerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewKontaktOsobaPartnerRow)
            Return rowviewKontaktOsobaPartnerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewKontaktOsobaPartnerRow(ByVal parentviewAdresarPartnera1RowByviewAdresarPartnera1_viewKontaktOsobaPartner As viewAdresarPartnera1Row, ByVal Email As String, ByVal TelBr1 As String, ByVal GSMBr1 As String, ByVal Fax As String, ByVal Prezime As String, ByVal Ime As String, ByVal PozivniBroj As String, ByVal PozivniGrad As String, ByVal Napomena As String, ByVal Aktivna As Boolean, ByVal Polozaj As String, ByVal Titula As String) As viewKontaktOsobaPartnerRow
            Dim rowviewKontaktOsobaPartnerRow As viewKontaktOsobaPartnerRow = CType(Me.NewRow,viewKontaktOsobaPartnerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Email, TelBr1, GSMBr1, Fax, Prezime, Ime, PozivniBroj, PozivniGrad, Nothing, Napomena, Aktivna, Polozaj, Titula, Nothing, Nothing, Nothing, Nothing, Nothing}
            If (Not (parentviewAdresarPartnera1RowByviewAdresarPartnera1_viewKontaktOsobaPartner) Is Nothing) Then
                columnValuesArray(1) = parentviewAdresarPartnera1RowByviewAdresarPartnera1_viewKontaktOsobaPartner(0)
            End If
            rowviewKontaktOsobaPartnerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewKontaktOsobaPartnerRow)
            Return rowviewKontaktOsobaPartnerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_PartnerKontaktOsoba(ByVal ID_PartnerKontaktOsoba As Long) As viewKontaktOsobaPartnerRow
            Return CType(Me.Rows.Find(New Object() {ID_PartnerKontaktOsoba}),viewKontaktOsobaPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewKontaktOsobaPartnerDataTable = CType(MyBase.Clone,viewKontaktOsobaPartnerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewKontaktOsobaPartnerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_PartnerKontaktOsoba = MyBase.Columns("ID_PartnerKontaktOsoba")
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnGSMBr1 = MyBase.Columns("GSMBr1")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPozivniBroj = MyBase.Columns("PozivniBroj")
            Me.columnPozivniGrad = MyBase.Columns("PozivniGrad")
            Me.columnImePrezime = MyBase.Columns("ImePrezime")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnAktivna = MyBase.Columns("Aktivna")
            Me.columnPolozaj = MyBase.Columns("Polozaj")
            Me.columnTitula = MyBase.Columns("Titula")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnFaxEx = MyBase.Columns("FaxEx")
            Me.columnMobitel = MyBase.Columns("Mobitel")
            Me.columnPrezimeIme = MyBase.Columns("PrezimeIme")
            Me.columnAll = MyBase.Columns("All")
        End Sub
        
    End Class
    
End Class
