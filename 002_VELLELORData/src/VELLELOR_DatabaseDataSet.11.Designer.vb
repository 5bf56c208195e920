Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPartnerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPartnerRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPartnerRowDeleted(Me, New tblPartnerRowChangeEvent(CType(e.Row,tblPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPartnerRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPartnerRowDeleting(Me, New tblPartnerRowChangeEvent(CType(e.Row,tblPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblPartnerRow(ByVal row As tblPartnerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "tblPartnerDataTable"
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
    Partial Public Class tblPartnerKontaktOsobaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPartnerKontaktOsobaRow)
        
        Private columnID_PartnerKontaktOsoba As Global.System.Data.DataColumn
        
        Private columnID_Partner As Global.System.Data.DataColumn
        
        Private columnTitula As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnPolozaj As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnTelBr1 As Global.System.Data.DataColumn
        
        Private columnGSMBr1 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnAktivna As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        Private columnPrezimeIme As Global.System.Data.DataColumn
        
        Private columnImePrezime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "tblPartnerKontaktOsoba"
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
        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrezimeImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezimeIme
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPartnerKontaktOsobaRow
            Get
                Return CType(Me.Rows(index),tblPartnerKontaktOsobaRow)
            End Get
        End Property
        
        Public Event tblPartnerKontaktOsobaRowChanging As tblPartnerKontaktOsobaRowChangeEventHandler
        
        Public Event tblPartnerKontaktOsobaRowChanged As tblPartnerKontaktOsobaRowChangeEventHandler
        
        Public Event tblPartnerKontaktOsobaRowDeleting As tblPartnerKontaktOsobaRowChangeEventHandler
        
        Public Event tblPartnerKontaktOsobaRowDeleted As tblPartnerKontaktOsobaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPartnerKontaktOsobaRow(ByVal row As tblPartnerKontaktOsobaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPartnerKontaktOsobaRow(ByVal parenttblPartnerRowByFK_tblPartnerKontaktOsoba_tblPartner As tblPartnerRow, ByVal Titula As String, ByVal Ime As String, ByVal Prezime As String, ByVal Polozaj As String, ByVal Email As String, ByVal TelBr1 As String, ByVal GSMBr1 As String, ByVal Fax As String, ByVal Aktivna As Boolean, ByVal Napomena As String, ByVal PrezimeIme As String, ByVal ImePrezime As String) As tblPartnerKontaktOsobaRow
            Dim rowtblPartnerKontaktOsobaRow As tblPartnerKontaktOsobaRow = CType(Me.NewRow,tblPartnerKontaktOsobaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Titula, Ime, Prezime, Polozaj, Email, TelBr1, GSMBr1, Fax, Aktivna, Napomena, PrezimeIme, ImePrezime}
            If (Not (parenttblPartnerRowByFK_tblPartnerKontaktOsoba_tblPartner) Is Nothing) Then
                columnValuesArray(1) = parenttblPartnerRowByFK_tblPartnerKontaktOsoba_tblPartner(0)
            End If
            rowtblPartnerKontaktOsobaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPartnerKontaktOsobaRow)
            Return rowtblPartnerKontaktOsobaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPartnerKontaktOsobaRow(ByVal parenttblPartnerRowByFK_tblPartnerKontaktOsoba_tblPartner As tblPartnerRow, ByVal Titula As String, ByVal Ime As String, ByVal Prezime As String, ByVal Polozaj As String, ByVal Email As String, ByVal TelBr1 As String, ByVal GSMBr1 As String, ByVal Fax As String, ByVal Aktivna As Boolean, ByVal Napomena As String) As tblPartnerKontaktOsobaRow
            Dim rowtblPartnerKontaktOsobaRow As tblPartnerKontaktOsobaRow = CType(Me.NewRow,tblPartnerKontaktOsobaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Titula, Ime, Prezime, Polozaj, Email, TelBr1, GSMBr1, Fax, Aktivna, Napomena, Nothing, Nothing}
            If (Not (parenttblPartnerRowByFK_tblPartnerKontaktOsoba_tblPartner) Is Nothing) Then
                columnValuesArray(1) = parenttblPartnerRowByFK_tblPartnerKontaktOsoba_tblPartner(0)
            End If
            rowtblPartnerKontaktOsobaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPartnerKontaktOsobaRow)
            Return rowtblPartnerKontaktOsobaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_PartnerKontaktOsoba(ByVal ID_PartnerKontaktOsoba As Long) As tblPartnerKontaktOsobaRow
            Return CType(Me.Rows.Find(New Object() {ID_PartnerKontaktOsoba}),tblPartnerKontaktOsobaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPartnerKontaktOsobaDataTable = CType(MyBase.Clone,tblPartnerKontaktOsobaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPartnerKontaktOsobaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_PartnerKontaktOsoba = MyBase.Columns("ID_PartnerKontaktOsoba")
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnTitula = MyBase.Columns("Titula")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnPolozaj = MyBase.Columns("Polozaj")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnGSMBr1 = MyBase.Columns("GSMBr1")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnAktivna = MyBase.Columns("Aktivna")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnPrezimeIme = MyBase.Columns("PrezimeIme")
            Me.columnImePrezime = MyBase.Columns("ImePrezime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_PartnerKontaktOsoba = New Global.System.Data.DataColumn("ID_PartnerKontaktOsoba", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PartnerKontaktOsoba)
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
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
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnPrezimeIme = New Global.System.Data.DataColumn("PrezimeIme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezimeIme)
            Me.columnImePrezime = New Global.System.Data.DataColumn("ImePrezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImePrezime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_PartnerKontaktOsoba}, true))
            Me.columnID_PartnerKontaktOsoba.AutoIncrement = true
            Me.columnID_PartnerKontaktOsoba.AllowDBNull = false
            Me.columnID_PartnerKontaktOsoba.ReadOnly = true
            Me.columnID_PartnerKontaktOsoba.Unique = true
            Me.columnID_Partner.AllowDBNull = false
            Me.columnTitula.MaxLength = 50
            Me.columnIme.MaxLength = 50
            Me.columnPrezime.AllowDBNull = false
            Me.columnPrezime.MaxLength = 50
            Me.columnPolozaj.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnTelBr1.MaxLength = 50
            Me.columnGSMBr1.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnAktivna.AllowDBNull = false
            Me.columnAktivna.DefaultValue = CType(true,Boolean)
            Me.columnNapomena.MaxLength = 150
            Me.columnPrezimeIme.ReadOnly = true
            Me.columnImePrezime.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPartnerKontaktOsobaRow() As tblPartnerKontaktOsobaRow
            Return CType(Me.NewRow,tblPartnerKontaktOsobaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPartnerKontaktOsobaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPartnerKontaktOsobaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.PrezimeImeColumn.Expression = "isnull(Prezime,'') + ' ' + isnull(Ime,' ') "
            Me.ImePrezimeColumn.Expression = "isnull(Ime,' ') + ' ' + isnull(Prezime,'')"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPartnerKontaktOsobaRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPartnerKontaktOsobaRowChanged(Me, New tblPartnerKontaktOsobaRowChangeEvent(CType(e.Row,tblPartnerKontaktOsobaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPartnerKontaktOsobaRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPartnerKontaktOsobaRowChanging(Me, New tblPartnerKontaktOsobaRowChangeEvent(CType(e.Row,tblPartnerKontaktOsobaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPartnerKontaktOsobaRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPartnerKontaktOsobaRowDeleted(Me, New tblPartnerKontaktOsobaRowChangeEvent(CType(e.Row,tblPartnerKontaktOsobaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPartnerKontaktOsobaRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPartnerKontaktOsobaRowDeleting(Me, New tblPartnerKontaktOsobaRowChangeEvent(CType(e.Row,tblPartnerKontaktOsobaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPartnerKontaktOsobaRow(ByVal row As tblPartnerKontaktOsobaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
