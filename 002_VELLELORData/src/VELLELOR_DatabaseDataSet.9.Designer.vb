Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblKontaktiDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblKontaktiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblKontaktiRow(ByVal row As tblKontaktiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblKontaktiRow(ByVal NazivProjekta As String, ByVal parenttblPartnerRowByFK_tblKontakti_tblPartner As tblPartnerRow, ByVal parenttblAppUsersRowByFK_tblKontakti_tblDjelatnik As tblAppUsersRow, ByVal parenttblKategorijaKontaktiRowByFK_tblKontakti_tblKategorijaKontakti As tblKategorijaKontaktiRow, ByVal parenttblProgramiRowByFK_tblKontakti_zblProgrami As tblProgramiRow, ByVal DatumZadnjegKontakta As Date, ByVal DatumSljedecegKontakta As Date) As tblKontaktiRow
            Dim rowtblKontaktiRow As tblKontaktiRow = CType(Me.NewRow,tblKontaktiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivProjekta, Nothing, Nothing, Nothing, Nothing, DatumZadnjegKontakta, DatumSljedecegKontakta}
            If (Not (parenttblPartnerRowByFK_tblKontakti_tblPartner) Is Nothing) Then
                columnValuesArray(2) = parenttblPartnerRowByFK_tblKontakti_tblPartner(0)
            End If
            If (Not (parenttblAppUsersRowByFK_tblKontakti_tblDjelatnik) Is Nothing) Then
                columnValuesArray(3) = parenttblAppUsersRowByFK_tblKontakti_tblDjelatnik(0)
            End If
            If (Not (parenttblKategorijaKontaktiRowByFK_tblKontakti_tblKategorijaKontakti) Is Nothing) Then
                columnValuesArray(4) = parenttblKategorijaKontaktiRowByFK_tblKontakti_tblKategorijaKontakti(0)
            End If
            If (Not (parenttblProgramiRowByFK_tblKontakti_zblProgrami) Is Nothing) Then
                columnValuesArray(5) = parenttblProgramiRowByFK_tblKontakti_zblProgrami(0)
            End If
            rowtblKontaktiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblKontaktiRow)
            Return rowtblKontaktiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDkontakta(ByVal IDkontakta As Long) As tblKontaktiRow
            Return CType(Me.Rows.Find(New Object() {IDkontakta}),tblKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblKontaktiDataTable = CType(MyBase.Clone,tblKontaktiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblKontaktiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDkontakta = MyBase.Columns("IDkontakta")
            Me.columnNazivProjekta = MyBase.Columns("NazivProjekta")
            Me.columnPartnerID = MyBase.Columns("PartnerID")
            Me.columnPratiDjelatnikID = MyBase.Columns("PratiDjelatnikID")
            Me.columnKategorijaID = MyBase.Columns("KategorijaID")
            Me.columnProgramID = MyBase.Columns("ProgramID")
            Me.columnDatumZadnjegKontakta = MyBase.Columns("DatumZadnjegKontakta")
            Me.columnDatumSljedecegKontakta = MyBase.Columns("DatumSljedecegKontakta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDkontakta = New Global.System.Data.DataColumn("IDkontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDkontakta)
            Me.columnNazivProjekta = New Global.System.Data.DataColumn("NazivProjekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivProjekta)
            Me.columnPartnerID = New Global.System.Data.DataColumn("PartnerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerID)
            Me.columnPratiDjelatnikID = New Global.System.Data.DataColumn("PratiDjelatnikID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPratiDjelatnikID)
            Me.columnKategorijaID = New Global.System.Data.DataColumn("KategorijaID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorijaID)
            Me.columnProgramID = New Global.System.Data.DataColumn("ProgramID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramID)
            Me.columnDatumZadnjegKontakta = New Global.System.Data.DataColumn("DatumZadnjegKontakta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumZadnjegKontakta)
            Me.columnDatumSljedecegKontakta = New Global.System.Data.DataColumn("DatumSljedecegKontakta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumSljedecegKontakta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDkontakta}, true))
            Me.columnIDkontakta.AutoIncrement = true
            Me.columnIDkontakta.AutoIncrementStep = 100
            Me.columnIDkontakta.AllowDBNull = false
            Me.columnIDkontakta.ReadOnly = true
            Me.columnIDkontakta.Unique = true
            Me.columnNazivProjekta.MaxLength = 50
            Me.columnPartnerID.AllowDBNull = false
            Me.columnPratiDjelatnikID.AllowDBNull = false
            Me.columnKategorijaID.AllowDBNull = false
            Me.columnProgramID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblKontaktiRow() As tblKontaktiRow
            Return CType(Me.NewRow,tblKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblKontaktiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblKontaktiRowChangedEvent) Is Nothing) Then
                RaiseEvent tblKontaktiRowChanged(Me, New tblKontaktiRowChangeEvent(CType(e.Row,tblKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblKontaktiRowChangingEvent) Is Nothing) Then
                RaiseEvent tblKontaktiRowChanging(Me, New tblKontaktiRowChangeEvent(CType(e.Row,tblKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblKontaktiRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblKontaktiRowDeleted(Me, New tblKontaktiRowChangeEvent(CType(e.Row,tblKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblKontaktiRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblKontaktiRowDeleting(Me, New tblKontaktiRowChangeEvent(CType(e.Row,tblKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblKontaktiRow(ByVal row As tblKontaktiRow)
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
            attribute2.FixedValue = "tblKontaktiDataTable"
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

        Public ReadOnly Property Popunjenost() As Boolean
            Get
                Return m_Popunjenost
            End Get
        End Property
        
        Public ReadOnly Property NoviKontakt() As Boolean
            Get
                Return m_NoviKontakt
            End Get
        End Property

        Private Sub tblKontaktiDataTable_ColumnChanged(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanged

        End Sub

        Private Sub tblKontaktiDataTable_ColumnChanging(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If e.Column.ColumnName = "IDkontakta" And VELLELOR_DatabaseDataSet.djeluj AndAlso frmPocetna._IDkontakta.Contains(e.ProposedValue) = False Then
                frmPocetna._IDkontakta.Add(e.ProposedValue)
            End If
        End Sub

        Private Sub tblKontaktiDataTable_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles Me.RowChanged
            If My.Settings.Loading = False Then
                m_NoviKontakt = False
            End If
        End Sub

        Private Sub tblKontaktiDataTable_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles Me.TableNewRow
            If VELLELOR_DatabaseDataSet.djeluj AndAlso frmPocetna._IDkontakta.Contains(e.Row(0)) = False Then
                frmPocetna._IDkontakta.Add(e.Row(0))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblOsobeKontaktiDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblOsobeKontaktiRow)
        
        Private columnIDpodatka As Global.System.Data.DataColumn
        
        Private columnIDkontakta As Global.System.Data.DataColumn
        
        Private columnID_PartnerKontaktOsoba As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn

        Public ddjel As Boolean = False
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblOsobeKontakti"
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
        Public ReadOnly Property IDpodatkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDpodatka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDkontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDkontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_PartnerKontaktOsobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_PartnerKontaktOsoba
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblOsobeKontaktiRow
            Get
                Return CType(Me.Rows(index),tblOsobeKontaktiRow)
            End Get
        End Property
        
        Public Event tblOsobeKontaktiRowChanging As tblOsobeKontaktiRowChangeEventHandler
        
        Public Event tblOsobeKontaktiRowChanged As tblOsobeKontaktiRowChangeEventHandler
        
        Public Event tblOsobeKontaktiRowDeleting As tblOsobeKontaktiRowChangeEventHandler
        
        Public Event tblOsobeKontaktiRowDeleted As tblOsobeKontaktiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblOsobeKontaktiRow(ByVal row As tblOsobeKontaktiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblOsobeKontaktiRow(ByVal parenttblKontaktiRowByFK_tblOsobeKontakti_tblKontakti As tblKontaktiRow, ByVal ID_PartnerKontaktOsoba As Long, ByVal Napomena As String) As tblOsobeKontaktiRow
            Dim rowtblOsobeKontaktiRow As tblOsobeKontaktiRow = CType(Me.NewRow,tblOsobeKontaktiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ID_PartnerKontaktOsoba, Napomena}
            If (Not (parenttblKontaktiRowByFK_tblOsobeKontakti_tblKontakti) Is Nothing) Then
                columnValuesArray(1) = parenttblKontaktiRowByFK_tblOsobeKontakti_tblKontakti(0)
            End If
            rowtblOsobeKontaktiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOsobeKontaktiRow)
            Return rowtblOsobeKontaktiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDpodatka(ByVal IDpodatka As Long) As tblOsobeKontaktiRow
            Return CType(Me.Rows.Find(New Object() {IDpodatka}),tblOsobeKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOsobeKontaktiDataTable = CType(MyBase.Clone,tblOsobeKontaktiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOsobeKontaktiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDpodatka = MyBase.Columns("IDpodatka")
            Me.columnIDkontakta = MyBase.Columns("IDkontakta")
            Me.columnID_PartnerKontaktOsoba = MyBase.Columns("ID_PartnerKontaktOsoba")
            Me.columnNapomena = MyBase.Columns("Napomena")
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDpodatka}, true))
            Me.columnIDpodatka.AutoIncrement = true
            Me.columnIDpodatka.AllowDBNull = false
            Me.columnIDpodatka.ReadOnly = true
            Me.columnIDpodatka.Unique = true
            Me.columnIDkontakta.AllowDBNull = false
            Me.columnID_PartnerKontaktOsoba.AllowDBNull = false
            Me.columnNapomena.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblOsobeKontaktiRow() As tblOsobeKontaktiRow
            Return CType(Me.NewRow,tblOsobeKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblOsobeKontaktiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOsobeKontaktiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblOsobeKontaktiRowChangedEvent) Is Nothing) Then
                RaiseEvent tblOsobeKontaktiRowChanged(Me, New tblOsobeKontaktiRowChangeEvent(CType(e.Row,tblOsobeKontaktiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblOsobeKontaktiRowChangingEvent) Is Nothing) Then
                RaiseEvent tblOsobeKontaktiRowChanging(Me, New tblOsobeKontaktiRowChangeEvent(CType(e.Row,tblOsobeKontaktiRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
