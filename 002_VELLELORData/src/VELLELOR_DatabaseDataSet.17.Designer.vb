Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewKontaktiDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewKontaktiRow)
        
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
        Public ReadOnly Property NazivFirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivFirme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KategorijaNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategorijaNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DjelatnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDjelatnik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProgramNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramNaziv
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
        Public ReadOnly Property ProgramIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KategorijaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategorijaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PratiDjelatnikIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPratiDjelatnikID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartnerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerID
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewKontaktiRow
            Get
                Return CType(Me.Rows(index),viewKontaktiRow)
            End Get
        End Property
        
        Public Event viewKontaktiRowChanging As viewKontaktiRowChangeEventHandler
        
        Public Event viewKontaktiRowChanged As viewKontaktiRowChangeEventHandler
        
        Public Event viewKontaktiRowDeleting As viewKontaktiRowChangeEventHandler
        
        Public Event viewKontaktiRowDeleted As viewKontaktiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewKontaktiRow(ByVal row As viewKontaktiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewKontaktiRow( _
                    ByVal IDkontakta As Long,  _
                    ByVal NazivProjekta As String,  _
                    ByVal DatumZadnjegKontakta As Date,  _
                    ByVal DatumSljedecegKontakta As Date,  _
                    ByVal NazivFirme As String,  _
                    ByVal KategorijaNaziv As String,  _
                    ByVal Djelatnik As String,  _
                    ByVal ProgramNaziv As String,  _
                    ByVal UlicaKbr As String,  _
                    ByVal PostanskiBroj As String,  _
                    ByVal NazivGrada As String,  _
                    ByVal Drzava As String,  _
                    ByVal ProgramID As Long,  _
                    ByVal KategorijaID As Long,  _
                    ByVal PratiDjelatnikID As Long,  _
                    ByVal PartnerID As Long,  _
                    ByVal ID_Drzava As Long,  _
                    ByVal ID_Grad As Long,  _
                    ByVal Napomena As String) As viewKontaktiRow
            Dim rowviewKontaktiRow As viewKontaktiRow = CType(Me.NewRow,viewKontaktiRow)
            Dim columnValuesArray() As Object = New Object() {IDkontakta, NazivProjekta, DatumZadnjegKontakta, DatumSljedecegKontakta, NazivFirme, KategorijaNaziv, Djelatnik, ProgramNaziv, UlicaKbr, PostanskiBroj, NazivGrada, Drzava, ProgramID, KategorijaID, PratiDjelatnikID, PartnerID, ID_Drzava, ID_Grad, Napomena}
            rowviewKontaktiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewKontaktiRow)
            Return rowviewKontaktiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewKontaktiDataTable = CType(MyBase.Clone,viewKontaktiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewKontaktiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDkontakta = MyBase.Columns("IDkontakta")
            Me.columnNazivProjekta = MyBase.Columns("NazivProjekta")
            Me.columnDatumZadnjegKontakta = MyBase.Columns("DatumZadnjegKontakta")
            Me.columnDatumSljedecegKontakta = MyBase.Columns("DatumSljedecegKontakta")
            Me.columnNazivFirme = MyBase.Columns("NazivFirme")
            Me.columnKategorijaNaziv = MyBase.Columns("KategorijaNaziv")
            Me.columnDjelatnik = MyBase.Columns("Djelatnik")
            Me.columnProgramNaziv = MyBase.Columns("ProgramNaziv")
            Me.columnUlicaKbr = MyBase.Columns("UlicaKbr")
            Me.columnPostanskiBroj = MyBase.Columns("PostanskiBroj")
            Me.columnNazivGrada = MyBase.Columns("NazivGrada")
            Me.columnDrzava = MyBase.Columns("Drzava")
            Me.columnProgramID = MyBase.Columns("ProgramID")
            Me.columnKategorijaID = MyBase.Columns("KategorijaID")
            Me.columnPratiDjelatnikID = MyBase.Columns("PratiDjelatnikID")
            Me.columnPartnerID = MyBase.Columns("PartnerID")
            Me.columnID_Drzava = MyBase.Columns("ID_Drzava")
            Me.columnID_Grad = MyBase.Columns("ID_Grad")
            Me.columnNapomena = MyBase.Columns("Napomena")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDkontakta = New Global.System.Data.DataColumn("IDkontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDkontakta)
            Me.columnNazivProjekta = New Global.System.Data.DataColumn("NazivProjekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivProjekta)
            Me.columnDatumZadnjegKontakta = New Global.System.Data.DataColumn("DatumZadnjegKontakta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZadnjegKontakta)
            Me.columnDatumSljedecegKontakta = New Global.System.Data.DataColumn("DatumSljedecegKontakta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumSljedecegKontakta)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
            Me.columnKategorijaNaziv = New Global.System.Data.DataColumn("KategorijaNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorijaNaziv)
            Me.columnDjelatnik = New Global.System.Data.DataColumn("Djelatnik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik)
            Me.columnProgramNaziv = New Global.System.Data.DataColumn("ProgramNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramNaziv)
            Me.columnUlicaKbr = New Global.System.Data.DataColumn("UlicaKbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlicaKbr)
            Me.columnPostanskiBroj = New Global.System.Data.DataColumn("PostanskiBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostanskiBroj)
            Me.columnNazivGrada = New Global.System.Data.DataColumn("NazivGrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivGrada)
            Me.columnDrzava = New Global.System.Data.DataColumn("Drzava", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzava)
            Me.columnProgramID = New Global.System.Data.DataColumn("ProgramID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramID)
            Me.columnKategorijaID = New Global.System.Data.DataColumn("KategorijaID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorijaID)
            Me.columnPratiDjelatnikID = New Global.System.Data.DataColumn("PratiDjelatnikID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPratiDjelatnikID)
            Me.columnPartnerID = New Global.System.Data.DataColumn("PartnerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerID)
            Me.columnID_Drzava = New Global.System.Data.DataColumn("ID_Drzava", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Drzava)
            Me.columnID_Grad = New Global.System.Data.DataColumn("ID_Grad", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Grad)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDkontakta}, false))
            Me.columnIDkontakta.AllowDBNull = false
            Me.columnIDkontakta.Unique = true
            Me.columnNazivProjekta.MaxLength = 50
            Me.columnNazivFirme.AllowDBNull = false
            Me.columnNazivFirme.MaxLength = 100
            Me.columnKategorijaNaziv.AllowDBNull = false
            Me.columnKategorijaNaziv.MaxLength = 100
            Me.columnDjelatnik.AllowDBNull = false
            Me.columnDjelatnik.MaxLength = 201
            Me.columnProgramNaziv.AllowDBNull = false
            Me.columnProgramNaziv.MaxLength = 100
            Me.columnUlicaKbr.MaxLength = 150
            Me.columnPostanskiBroj.MaxLength = 10
            Me.columnNazivGrada.AllowDBNull = false
            Me.columnNazivGrada.MaxLength = 100
            Me.columnDrzava.AllowDBNull = false
            Me.columnDrzava.MaxLength = 100
            Me.columnProgramID.AllowDBNull = false
            Me.columnKategorijaID.AllowDBNull = false
            Me.columnPratiDjelatnikID.AllowDBNull = false
            Me.columnPartnerID.AllowDBNull = false
            Me.columnID_Drzava.AllowDBNull = false
            Me.columnID_Grad.AllowDBNull = false
            Me.columnNapomena.MaxLength = 300
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewKontaktiRow() As viewKontaktiRow
            Return CType(Me.NewRow,viewKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewKontaktiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewKontaktiRowChangedEvent) Is Nothing) Then
                RaiseEvent viewKontaktiRowChanged(Me, New viewKontaktiRowChangeEvent(CType(e.Row,viewKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewKontaktiRowChangingEvent) Is Nothing) Then
                RaiseEvent viewKontaktiRowChanging(Me, New viewKontaktiRowChangeEvent(CType(e.Row,viewKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewKontaktiRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewKontaktiRowDeleted(Me, New viewKontaktiRowChangeEvent(CType(e.Row,viewKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewKontaktiRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewKontaktiRowDeleting(Me, New viewKontaktiRowChangeEvent(CType(e.Row,viewKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewKontaktiRow(ByVal row As viewKontaktiRow)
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
            attribute2.FixedValue = "viewKontaktiDataTable"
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
    Partial Public Class viewKontaktiUperiodu1DataTable
        Inherits Global.System.Data.TypedTableBase(Of viewKontaktiUperiodu1Row)
        
        Private columnIDkontakta As Global.System.Data.DataColumn
        
        Private columnNazivProjekta As Global.System.Data.DataColumn
        
        Private columnNazivFirme As Global.System.Data.DataColumn
        
        Private columnDatumZadnjegKontakta As Global.System.Data.DataColumn
        
        Private columnDatumSljedecegKontakta As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnID_Djelatnik As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewKontaktiUperiodu1"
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
        Public ReadOnly Property NazivFirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivFirme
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
        Public ReadOnly Property ID_DjelatnikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Djelatnik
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewKontaktiUperiodu1Row
            Get
                Return CType(Me.Rows(index),viewKontaktiUperiodu1Row)
            End Get
        End Property
        
        Public Event viewKontaktiUperiodu1RowChanging As viewKontaktiUperiodu1RowChangeEventHandler
        
        Public Event viewKontaktiUperiodu1RowChanged As viewKontaktiUperiodu1RowChangeEventHandler
        
        Public Event viewKontaktiUperiodu1RowDeleting As viewKontaktiUperiodu1RowChangeEventHandler
        
        Public Event viewKontaktiUperiodu1RowDeleted As viewKontaktiUperiodu1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewKontaktiUperiodu1Row(ByVal row As viewKontaktiUperiodu1Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
