Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewNeobavljeniKontakti1DataTable
        Inherits Global.System.Data.TypedTableBase(Of viewNeobavljeniKontakti1Row)
        
        Private columnIDkontakta As Global.System.Data.DataColumn
        
        Private columnNazivProjekta As Global.System.Data.DataColumn
        
        Private columnNazivFirme As Global.System.Data.DataColumn
        
        Private columnDatumSljedecegKontakta As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnID_Djelatnik As Global.System.Data.DataColumn
        
        Public Event viewNeobavljeniKontakti1RowChanging As viewNeobavljeniKontakti1RowChangeEventHandler
        
        Public Event viewNeobavljeniKontakti1RowChanged As viewNeobavljeniKontakti1RowChangeEventHandler
        
        Public Event viewNeobavljeniKontakti1RowDeleting As viewNeobavljeniKontakti1RowChangeEventHandler
        
        Public Event viewNeobavljeniKontakti1RowDeleted As viewNeobavljeniKontakti1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDkontakta = New Global.System.Data.DataColumn("IDkontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDkontakta)
            Me.columnNazivProjekta = New Global.System.Data.DataColumn("NazivProjekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivProjekta)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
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
        Public Function NewviewNeobavljeniKontakti1Row() As viewNeobavljeniKontakti1Row
            Return CType(Me.NewRow,viewNeobavljeniKontakti1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewNeobavljeniKontakti1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewNeobavljeniKontakti1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewNeobavljeniKontakti1RowChangedEvent) Is Nothing) Then
                RaiseEvent viewNeobavljeniKontakti1RowChanged(Me, New viewNeobavljeniKontakti1RowChangeEvent(CType(e.Row,viewNeobavljeniKontakti1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewNeobavljeniKontakti1RowChangingEvent) Is Nothing) Then
                RaiseEvent viewNeobavljeniKontakti1RowChanging(Me, New viewNeobavljeniKontakti1RowChangeEvent(CType(e.Row,viewNeobavljeniKontakti1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewNeobavljeniKontakti1RowDeletedEvent) Is Nothing) Then
                RaiseEvent viewNeobavljeniKontakti1RowDeleted(Me, New viewNeobavljeniKontakti1RowChangeEvent(CType(e.Row,viewNeobavljeniKontakti1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewNeobavljeniKontakti1RowDeletingEvent) Is Nothing) Then
                RaiseEvent viewNeobavljeniKontakti1RowDeleting(Me, New viewNeobavljeniKontakti1RowChangeEvent(CType(e.Row,viewNeobavljeniKontakti1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewNeobavljeniKontakti1Row(ByVal row As viewNeobavljeniKontakti1Row)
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
            attribute2.FixedValue = "viewNeobavljeniKontakti1DataTable"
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
    Partial Public Class viewOsobeKontaktiDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewOsobeKontaktiRow)
        
        Private columnID_PartnerKontaktOsoba As Global.System.Data.DataColumn
        
        Private columnIDkontakta As Global.System.Data.DataColumn
        
        Private columnIDpodatka As Global.System.Data.DataColumn
        
        Private columnTitula As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPolozaj As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnTelBr1 As Global.System.Data.DataColumn
        
        Private columnGSMBr1 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnID_Partner As Global.System.Data.DataColumn
        
        Private columnNazivFirme As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewOsobeKontakti"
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
        Public ReadOnly Property ID_PartnerKontaktOsobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PartnerKontaktOsoba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDkontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDkontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDpodatkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDpodatka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitula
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewOsobeKontaktiRow
            Get
                Return CType(Me.Rows(index),viewOsobeKontaktiRow)
            End Get
        End Property
        
        Public Event viewOsobeKontaktiRowChanging As viewOsobeKontaktiRowChangeEventHandler
        
        Public Event viewOsobeKontaktiRowChanged As viewOsobeKontaktiRowChangeEventHandler
        
        Public Event viewOsobeKontaktiRowDeleting As viewOsobeKontaktiRowChangeEventHandler
        
        Public Event viewOsobeKontaktiRowDeleted As viewOsobeKontaktiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewOsobeKontaktiRow(ByVal row As viewOsobeKontaktiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewOsobeKontaktiRow(ByVal ID_PartnerKontaktOsoba As Long, ByVal IDkontakta As Long, ByVal Titula As String, ByVal Prezime As String, ByVal Ime As String, ByVal Polozaj As String, ByVal Email As String, ByVal TelBr1 As String, ByVal GSMBr1 As String, ByVal Fax As String, ByVal ID_Partner As Long, ByVal NazivFirme As String) As viewOsobeKontaktiRow
            Dim viewOsobeKontaktiRowRowWithValues As viewOsobeKontaktiRow = CType(Me.NewRow,viewOsobeKontaktiRow)
            Dim columnValuesArray() As Object = New Object() {ID_PartnerKontaktOsoba, IDkontakta, Nothing, Titula, Prezime, Ime, Polozaj, Email, TelBr1, GSMBr1, Fax, ID_Partner, NazivFirme}
            viewOsobeKontaktiRowRowWithValues.ItemArray = columnValuesArray
            Me.Rows.Add(viewOsobeKontaktiRowRowWithValues)
            Return viewOsobeKontaktiRowRowWithValues
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewOsobeKontaktiDataTable = CType(MyBase.Clone,viewOsobeKontaktiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewOsobeKontaktiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_PartnerKontaktOsoba = MyBase.Columns("ID_PartnerKontaktOsoba")
            Me.columnIDkontakta = MyBase.Columns("IDkontakta")
            Me.columnIDpodatka = MyBase.Columns("IDpodatka")
            Me.columnTitula = MyBase.Columns("Titula")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPolozaj = MyBase.Columns("Polozaj")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnGSMBr1 = MyBase.Columns("GSMBr1")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnNazivFirme = MyBase.Columns("NazivFirme")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_PartnerKontaktOsoba = New Global.System.Data.DataColumn("ID_PartnerKontaktOsoba", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PartnerKontaktOsoba)
            Me.columnIDkontakta = New Global.System.Data.DataColumn("IDkontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDkontakta)
            Me.columnIDpodatka = New Global.System.Data.DataColumn("IDpodatka", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDpodatka)
            Me.columnTitula = New Global.System.Data.DataColumn("Titula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitula)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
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
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
            Me.columnID_PartnerKontaktOsoba.AllowDBNull = false
            Me.columnIDkontakta.AllowDBNull = false
            Me.columnIDpodatka.AutoIncrement = true
            Me.columnIDpodatka.AllowDBNull = false
            Me.columnIDpodatka.ReadOnly = true
            Me.columnTitula.MaxLength = 50
            Me.columnPrezime.MaxLength = 50
            Me.columnIme.MaxLength = 50
            Me.columnPolozaj.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnTelBr1.MaxLength = 50
            Me.columnGSMBr1.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnNazivFirme.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewOsobeKontaktiRow() As viewOsobeKontaktiRow
            Return CType(Me.NewRow,viewOsobeKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewOsobeKontaktiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewOsobeKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewOsobeKontaktiRowChangedEvent) Is Nothing) Then
                RaiseEvent viewOsobeKontaktiRowChanged(Me, New viewOsobeKontaktiRowChangeEvent(CType(e.Row,viewOsobeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewOsobeKontaktiRowChangingEvent) Is Nothing) Then
                RaiseEvent viewOsobeKontaktiRowChanging(Me, New viewOsobeKontaktiRowChangeEvent(CType(e.Row,viewOsobeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewOsobeKontaktiRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewOsobeKontaktiRowDeleted(Me, New viewOsobeKontaktiRowChangeEvent(CType(e.Row,viewOsobeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewOsobeKontaktiRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewOsobeKontaktiRowDeleting(Me, New viewOsobeKontaktiRowChangeEvent(CType(e.Row,viewOsobeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewOsobeKontaktiRow(ByVal row As viewOsobeKontaktiRow)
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
            attribute2.FixedValue = "viewOsobeKontaktiDataTable"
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
    
End Class
