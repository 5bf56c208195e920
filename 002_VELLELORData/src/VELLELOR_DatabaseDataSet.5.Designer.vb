Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblAppUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblAppUsersRow)
        
        Public Event tblAppUsersRowDeleted As tblAppUsersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblAppUsersRow(ByVal row As tblAppUsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblAppUsersRow(ByVal Ime As String, ByVal Prezime As String, ByVal username As String, ByVal password As String, ByVal EmailBuisness As String, ByVal Aktivan As Boolean, ByVal Jezik As String, ByVal Telefon As String, ByVal GSM As String, ByVal ID_UserGroup As Integer, ByVal ImePrezime As String) As tblAppUsersRow
            Dim rowtblAppUsersRow As tblAppUsersRow = CType(Me.NewRow, tblAppUsersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ime, Prezime, username, password, EmailBuisness, Aktivan, Jezik, Telefon, GSM, ID_UserGroup, ImePrezime}
            rowtblAppUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAppUsersRow)
            Return rowtblAppUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblAppUsersRow(ByVal Ime As String, ByVal Prezime As String, ByVal username As String, ByVal password As String, ByVal EmailBuisness As String, ByVal Aktivan As Boolean, ByVal Jezik As String, ByVal Telefon As String, ByVal GSM As String, ByVal ID_UserGroup As Integer) As tblAppUsersRow
            Dim rowtblAppUsersRow As tblAppUsersRow = CType(Me.NewRow, tblAppUsersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Ime, Prezime, username, password, EmailBuisness, Aktivan, Jezik, Telefon, GSM, ID_UserGroup, Nothing}
            rowtblAppUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblAppUsersRow)
            Return rowtblAppUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Djelatnik(ByVal ID_Djelatnik As Long) As tblAppUsersRow
            Return CType(Me.Rows.Find(New Object() {ID_Djelatnik}),tblAppUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblAppUsersDataTable = CType(MyBase.Clone, tblAppUsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblAppUsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Djelatnik = MyBase.Columns("ID_Djelatnik")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnusername = MyBase.Columns("username")
            Me.columnpassword = MyBase.Columns("password")
            Me.columnEmailBuisness = MyBase.Columns("EmailBuisness")
            Me.columnAktivan = MyBase.Columns("Aktivan")
            Me.columnJezik = MyBase.Columns("Jezik")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnGSM = MyBase.Columns("GSM")
            Me.columnID_UserGroup = MyBase.Columns("ID_UserGroup")
            Me.columnImePrezime = MyBase.Columns("ImePrezime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Djelatnik = New Global.System.Data.DataColumn("ID_Djelatnik", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Djelatnik)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.columnusername = New Global.System.Data.DataColumn("username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.columnEmailBuisness = New Global.System.Data.DataColumn("EmailBuisness", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailBuisness)
            Me.columnAktivan = New Global.System.Data.DataColumn("Aktivan", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktivan)
            Me.columnJezik = New Global.System.Data.DataColumn("Jezik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJezik)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnGSM = New Global.System.Data.DataColumn("GSM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSM)
            Me.columnID_UserGroup = New Global.System.Data.DataColumn("ID_UserGroup", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_UserGroup)
            Me.columnImePrezime = New Global.System.Data.DataColumn("ImePrezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImePrezime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Djelatnik}, true))
            Me.columnID_Djelatnik.AutoIncrement = true
            Me.columnID_Djelatnik.AllowDBNull = false
            Me.columnID_Djelatnik.ReadOnly = true
            Me.columnID_Djelatnik.Unique = true
            Me.columnIme.AllowDBNull = false
            Me.columnIme.MaxLength = 100
            Me.columnPrezime.AllowDBNull = false
            Me.columnPrezime.MaxLength = 100
            Me.columnusername.AllowDBNull = false
            Me.columnusername.MaxLength = 255
            Me.columnpassword.AllowDBNull = false
            Me.columnpassword.MaxLength = 255
            Me.columnEmailBuisness.MaxLength = 50
            Me.columnAktivan.AllowDBNull = false
            Me.columnJezik.AllowDBNull = false
            Me.columnJezik.MaxLength = 50
            Me.columnTelefon.MaxLength = 50
            Me.columnGSM.MaxLength = 50
            Me.columnID_UserGroup.AllowDBNull = false
            Me.columnImePrezime.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblAppUsersRow() As tblAppUsersRow
            Return CType(Me.NewRow, tblAppUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblAppUsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblAppUsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.ImePrezimeColumn.Expression = "isnull(Ime,' ') + ' ' + isnull(Prezime,'')"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblAppUsersRowChangedEvent) Is Nothing) Then
                RaiseEvent tblAppUsersRowChanged(Me, New tblAppUsersRowChangeEvent(CType(e.Row,tblAppUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblAppUsersRowChangingEvent) Is Nothing) Then
                RaiseEvent tblAppUsersRowChanging(Me, New tblAppUsersRowChangeEvent(CType(e.Row,tblAppUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblAppUsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblAppUsersRowDeleted(Me, New tblAppUsersRowChangeEvent(CType(e.Row,tblAppUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblAppUsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblAppUsersRowDeleting(Me, New tblAppUsersRowChangeEvent(CType(e.Row,tblAppUsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblAppUsersRow(ByVal row As tblAppUsersRow)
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
            attribute2.FixedValue = "tblAppUsersDataTable"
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
        
        Private Sub tblAppUsersDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.usernameColumn.ColumnName) Then
            End If
        End Sub
        
        Private Sub tblAppUsersDataTable_TableNewRow(ByVal sender As Object, ByVal e As Global.System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblVELLELOROsnovnoDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblVELLELOROsnovnoRow)
        
        Private columnID_VELLELOROsnovno As Global.System.Data.DataColumn
        
        Private columnKratkiNazivFirme As Global.System.Data.DataColumn
        
        Private columnPuniNazivFirme As Global.System.Data.DataColumn
        
        Private columnObrt As Global.System.Data.DataColumn
        
        Private columnTitula As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        Private columnPorezniBroj As Global.System.Data.DataColumn
        
        Private columnUlicaKbr As Global.System.Data.DataColumn
        
        Private columnPostanskiBroj As Global.System.Data.DataColumn
        
        Private columnDrzava As Global.System.Data.DataColumn
        
        Private columnGrad As Global.System.Data.DataColumn
        
        Private columnDatumOsnivanja As Global.System.Data.DataColumn
        
        Private columnTelBr1 As Global.System.Data.DataColumn
        
        Private columnFaxBr1 As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnLogotipFirme As Global.System.Data.DataColumn
        
        Private columnJezik As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblVELLELOROsnovno"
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
        Public ReadOnly Property ID_VELLELOROsnovnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_VELLELOROsnovno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KratkiNazivFirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKratkiNazivFirme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuniNazivFirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuniNazivFirme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObrt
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
        Public ReadOnly Property PorezniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorezniBroj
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
        Public ReadOnly Property DrzavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrzava
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumOsnivanjaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumOsnivanja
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
        Public ReadOnly Property LogotipFirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogotipFirme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JezikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJezik
            End Get
        End Property
        
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblVELLELOROsnovnoRow
            Get
                Return CType(Me.Rows(index),tblVELLELOROsnovnoRow)
            End Get
        End Property
        
        Public Event tblVELLELOROsnovnoRowChanging As tblVELLELOROsnovnoRowChangeEventHandler
        
        Public Event tblVELLELOROsnovnoRowChanged As tblVELLELOROsnovnoRowChangeEventHandler
        
        Public Event tblVELLELOROsnovnoRowDeleting As tblVELLELOROsnovnoRowChangeEventHandler
        
        Public Event tblVELLELOROsnovnoRowDeleted As tblVELLELOROsnovnoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblVELLELOROsnovnoRow(ByVal row As tblVELLELOROsnovnoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblVELLELOROsnovnoRow(ByVal KratkiNazivFirme As String, ByVal PuniNazivFirme As String, ByVal Obrt As Boolean, ByVal Titula As String, ByVal Ime As String, ByVal Prezime As String, ByVal PorezniBroj As String, ByVal UlicaKbr As String, ByVal PostanskiBroj As String, ByVal Drzava As String, ByVal Grad As String, ByVal DatumOsnivanja As Date, ByVal TelBr1 As String, ByVal FaxBr1 As String, ByVal Web As String, ByVal Email As String, ByVal LogotipFirme() As Byte, ByVal Jezik As String) As tblVELLELOROsnovnoRow
            Dim rowtblVELLELOROsnovnoRow As tblVELLELOROsnovnoRow = CType(Me.NewRow,tblVELLELOROsnovnoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KratkiNazivFirme, PuniNazivFirme, Obrt, Titula, Ime, Prezime, PorezniBroj, UlicaKbr, PostanskiBroj, Drzava, Grad, DatumOsnivanja, TelBr1, FaxBr1, Web, Email, LogotipFirme, Jezik}
            rowtblVELLELOROsnovnoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblVELLELOROsnovnoRow)
            Return rowtblVELLELOROsnovnoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_VELLELOROsnovno(ByVal ID_VELLELOROsnovno As Long) As tblVELLELOROsnovnoRow
            Return CType(Me.Rows.Find(New Object() {ID_VELLELOROsnovno}),tblVELLELOROsnovnoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblVELLELOROsnovnoDataTable = CType(MyBase.Clone, tblVELLELOROsnovnoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblVELLELOROsnovnoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_VELLELOROsnovno = MyBase.Columns("ID_VELLELOROsnovno")
            Me.columnKratkiNazivFirme = MyBase.Columns("KratkiNazivFirme")
            Me.columnPuniNazivFirme = MyBase.Columns("PuniNazivFirme")
            Me.columnObrt = MyBase.Columns("Obrt")
            Me.columnTitula = MyBase.Columns("Titula")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
            Me.columnPorezniBroj = MyBase.Columns("PorezniBroj")
            Me.columnUlicaKbr = MyBase.Columns("UlicaKbr")
            Me.columnPostanskiBroj = MyBase.Columns("PostanskiBroj")
            Me.columnDrzava = MyBase.Columns("Drzava")
            Me.columnGrad = MyBase.Columns("Grad")
            Me.columnDatumOsnivanja = MyBase.Columns("DatumOsnivanja")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnFaxBr1 = MyBase.Columns("FaxBr1")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnLogotipFirme = MyBase.Columns("LogotipFirme")
            Me.columnJezik = MyBase.Columns("Jezik")
        End Sub
        
    End Class
    
End Class
