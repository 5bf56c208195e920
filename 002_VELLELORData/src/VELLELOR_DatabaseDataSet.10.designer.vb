Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOsobeKontaktiDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblOsobeKontaktiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblOsobeKontaktiRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblOsobeKontaktiRowDeleted(Me, New tblOsobeKontaktiRowChangeEvent(CType(e.Row,tblOsobeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblOsobeKontaktiRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblOsobeKontaktiRowDeleting(Me, New tblOsobeKontaktiRowChangeEvent(CType(e.Row,tblOsobeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblOsobeKontaktiRow(ByVal row As tblOsobeKontaktiRow)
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
            attribute2.FixedValue = "tblOsobeKontaktiDataTable"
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
    Partial Public Class tblPartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPartnerRow)
        
        Private columnID_Partner As Global.System.Data.DataColumn
        
        Private columnNazivFirme As Global.System.Data.DataColumn
        
        Private columnVlasnikObrta As Global.System.Data.DataColumn
        
        Private columnPorezniBroj As Global.System.Data.DataColumn
        
        Private columnPostanskiBroj As Global.System.Data.DataColumn
        
        Private columnID_Drzava As Global.System.Data.DataColumn
        
        Private columnID_Grad As Global.System.Data.DataColumn
        
        Private columnUlicaKbr As Global.System.Data.DataColumn
        
        Private columnID_Djelatnost As Global.System.Data.DataColumn
        
        Private columnDjelatnostDodOpis As Global.System.Data.DataColumn
        
        Private columnDobavljac As Global.System.Data.DataColumn
        
        Private columnKupac As Global.System.Data.DataColumn
        
        Private columnObrt As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnTelBr1 As Global.System.Data.DataColumn
        
        Private columnFaxBr1 As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        Private columnIDiNaziv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "tblPartner"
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
        Public ReadOnly Property VlasnikObrtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlasnikObrta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PorezniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorezniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostanskiBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostanskiBroj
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
        Public ReadOnly Property DjelatnostDodOpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDjelatnostDodOpis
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
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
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
        Public ReadOnly Property FaxBr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxBr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDiNazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDiNaziv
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPartnerRow
            Get
                Return CType(Me.Rows(index),tblPartnerRow)
            End Get
        End Property
        
        Public Event tblPartnerRowChanging As tblPartnerRowChangeEventHandler
        
        Public Event tblPartnerRowChanged As tblPartnerRowChangeEventHandler
        
        Public Event tblPartnerRowDeleting As tblPartnerRowChangeEventHandler
        
        Public Event tblPartnerRowDeleted As tblPartnerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPartnerRow(ByVal row As tblPartnerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPartnerRow( _
                    ByVal NazivFirme As String,  _
                    ByVal VlasnikObrta As String,  _
                    ByVal PorezniBroj As String,  _
                    ByVal PostanskiBroj As String,  _
                    ByVal parenttblDrzavaRowByFK_tblPartner_tblDrzava As tblDrzavaRow,  _
                    ByVal ID_Grad As Long,  _
                    ByVal UlicaKbr As String,  _
                    ByVal parenttblDjelatnostRowByFK_tblPartner_tblDjelatnost As tblDjelatnostRow,  _
                    ByVal DjelatnostDodOpis As String,  _
                    ByVal Dobavljac As Boolean,  _
                    ByVal Kupac As Boolean,  _
                    ByVal Obrt As Boolean,  _
                    ByVal Web As String,  _
                    ByVal Email As String,  _
                    ByVal TelBr1 As String,  _
                    ByVal FaxBr1 As String,  _
                    ByVal Napomena As String,  _
                    ByVal IDiNaziv As String) As tblPartnerRow
            Dim rowtblPartnerRow As tblPartnerRow = CType(Me.NewRow,tblPartnerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivFirme, VlasnikObrta, PorezniBroj, PostanskiBroj, Nothing, ID_Grad, UlicaKbr, Nothing, DjelatnostDodOpis, Dobavljac, Kupac, Obrt, Web, Email, TelBr1, FaxBr1, Napomena, IDiNaziv}
            If (Not (parenttblDrzavaRowByFK_tblPartner_tblDrzava) Is Nothing) Then
                columnValuesArray(5) = parenttblDrzavaRowByFK_tblPartner_tblDrzava(0)
            End If
            If (Not (parenttblDjelatnostRowByFK_tblPartner_tblDjelatnost) Is Nothing) Then
                columnValuesArray(8) = parenttblDjelatnostRowByFK_tblPartner_tblDjelatnost(0)
            End If
            rowtblPartnerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPartnerRow)
            Return rowtblPartnerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPartnerRow( _
                    ByVal NazivFirme As String,  _
                    ByVal VlasnikObrta As String,  _
                    ByVal PorezniBroj As String,  _
                    ByVal PostanskiBroj As String,  _
                    ByVal parenttblDrzavaRowByFK_tblPartner_tblDrzava As tblDrzavaRow,  _
                    ByVal ID_Grad As Long,  _
                    ByVal UlicaKbr As String,  _
                    ByVal parenttblDjelatnostRowByFK_tblPartner_tblDjelatnost As tblDjelatnostRow,  _
                    ByVal DjelatnostDodOpis As String,  _
                    ByVal Dobavljac As Boolean,  _
                    ByVal Kupac As Boolean,  _
                    ByVal Obrt As Boolean,  _
                    ByVal Web As String,  _
                    ByVal Email As String,  _
                    ByVal TelBr1 As String,  _
                    ByVal FaxBr1 As String,  _
                    ByVal Napomena As String) As tblPartnerRow
            Dim rowtblPartnerRow As tblPartnerRow = CType(Me.NewRow,tblPartnerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivFirme, VlasnikObrta, PorezniBroj, PostanskiBroj, Nothing, ID_Grad, UlicaKbr, Nothing, DjelatnostDodOpis, Dobavljac, Kupac, Obrt, Web, Email, TelBr1, FaxBr1, Napomena, Nothing}
            If (Not (parenttblDrzavaRowByFK_tblPartner_tblDrzava) Is Nothing) Then
                columnValuesArray(5) = parenttblDrzavaRowByFK_tblPartner_tblDrzava(0)
            End If
            If (Not (parenttblDjelatnostRowByFK_tblPartner_tblDjelatnost) Is Nothing) Then
                columnValuesArray(8) = parenttblDjelatnostRowByFK_tblPartner_tblDjelatnost(0)
            End If
            rowtblPartnerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPartnerRow)
            Return rowtblPartnerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Partner(ByVal ID_Partner As Long) As tblPartnerRow
            Return CType(Me.Rows.Find(New Object() {ID_Partner}),tblPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPartnerDataTable = CType(MyBase.Clone,tblPartnerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPartnerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnNazivFirme = MyBase.Columns("NazivFirme")
            Me.columnVlasnikObrta = MyBase.Columns("VlasnikObrta")
            Me.columnPorezniBroj = MyBase.Columns("PorezniBroj")
            Me.columnPostanskiBroj = MyBase.Columns("PostanskiBroj")
            Me.columnID_Drzava = MyBase.Columns("ID_Drzava")
            Me.columnID_Grad = MyBase.Columns("ID_Grad")
            Me.columnUlicaKbr = MyBase.Columns("UlicaKbr")
            Me.columnID_Djelatnost = MyBase.Columns("ID_Djelatnost")
            Me.columnDjelatnostDodOpis = MyBase.Columns("DjelatnostDodOpis")
            Me.columnDobavljac = MyBase.Columns("Dobavljac")
            Me.columnKupac = MyBase.Columns("Kupac")
            Me.columnObrt = MyBase.Columns("Obrt")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnFaxBr1 = MyBase.Columns("FaxBr1")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnIDiNaziv = MyBase.Columns("IDiNaziv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
            Me.columnVlasnikObrta = New Global.System.Data.DataColumn("VlasnikObrta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlasnikObrta)
            Me.columnPorezniBroj = New Global.System.Data.DataColumn("PorezniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorezniBroj)
            Me.columnPostanskiBroj = New Global.System.Data.DataColumn("PostanskiBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostanskiBroj)
            Me.columnID_Drzava = New Global.System.Data.DataColumn("ID_Drzava", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Drzava)
            Me.columnID_Grad = New Global.System.Data.DataColumn("ID_Grad", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Grad)
            Me.columnUlicaKbr = New Global.System.Data.DataColumn("UlicaKbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlicaKbr)
            Me.columnID_Djelatnost = New Global.System.Data.DataColumn("ID_Djelatnost", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Djelatnost)
            Me.columnDjelatnostDodOpis = New Global.System.Data.DataColumn("DjelatnostDodOpis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnostDodOpis)
            Me.columnDobavljac = New Global.System.Data.DataColumn("Dobavljac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobavljac)
            Me.columnKupac = New Global.System.Data.DataColumn("Kupac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKupac)
            Me.columnObrt = New Global.System.Data.DataColumn("Obrt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObrt)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnTelBr1 = New Global.System.Data.DataColumn("TelBr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelBr1)
            Me.columnFaxBr1 = New Global.System.Data.DataColumn("FaxBr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxBr1)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnIDiNaziv = New Global.System.Data.DataColumn("IDiNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDiNaziv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Partner}, true))
            Me.columnID_Partner.AutoIncrement = true
            Me.columnID_Partner.AutoIncrementSeed = -1
            Me.columnID_Partner.AutoIncrementStep = -1
            Me.columnID_Partner.AllowDBNull = false
            Me.columnID_Partner.ReadOnly = true
            Me.columnID_Partner.Unique = true
            Me.columnNazivFirme.AllowDBNull = false
            Me.columnNazivFirme.MaxLength = 100
            Me.columnVlasnikObrta.MaxLength = 50
            Me.columnPorezniBroj.MaxLength = 50
            Me.columnPostanskiBroj.MaxLength = 10
            Me.columnID_Drzava.AllowDBNull = false
            Me.columnID_Grad.AllowDBNull = false
            Me.columnUlicaKbr.MaxLength = 150
            Me.columnID_Djelatnost.AllowDBNull = false
            Me.columnDjelatnostDodOpis.MaxLength = 150
            Me.columnDobavljac.DefaultValue = false
            Me.columnKupac.DefaultValue = false
            Me.columnObrt.DefaultValue = false
            Me.columnWeb.MaxLength = 200
            Me.columnEmail.MaxLength = 100
            Me.columnTelBr1.MaxLength = 50
            Me.columnFaxBr1.MaxLength = 50
            Me.columnNapomena.MaxLength = 300
            Me.columnIDiNaziv.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPartnerRow() As tblPartnerRow
            Return CType(Me.NewRow,tblPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPartnerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.IDiNazivColumn.Expression = "ID_partner + ' - ' + NazivFirme"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPartnerRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPartnerRowChanged(Me, New tblPartnerRowChangeEvent(CType(e.Row,tblPartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPartnerRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPartnerRowChanging(Me, New tblPartnerRowChangeEvent(CType(e.Row,tblPartnerRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
