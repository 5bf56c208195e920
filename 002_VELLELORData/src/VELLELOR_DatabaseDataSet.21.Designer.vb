Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class viewOsobePartneriListDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewOsobePartneriListRow)
        
        Private columnID_PartnerKontaktOsoba As Global.System.Data.DataColumn
        
        Private columnID_Partner As Global.System.Data.DataColumn
        
        Private columnIme As Global.System.Data.DataColumn
        
        Private columnPrezime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewOsobePartneriList"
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
        Public ReadOnly Property ID_PartnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Partner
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewOsobePartneriListRow
            Get
                Return CType(Me.Rows(index),viewOsobePartneriListRow)
            End Get
        End Property
        
        Public Event viewOsobePartneriListRowChanging As viewOsobePartneriListRowChangeEventHandler
        
        Public Event viewOsobePartneriListRowChanged As viewOsobePartneriListRowChangeEventHandler
        
        Public Event viewOsobePartneriListRowDeleting As viewOsobePartneriListRowChangeEventHandler
        
        Public Event viewOsobePartneriListRowDeleted As viewOsobePartneriListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewOsobePartneriListRow(ByVal row As viewOsobePartneriListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewOsobePartneriListRow(ByVal ID_Partner As Long, ByVal Ime As String, ByVal Prezime As String) As viewOsobePartneriListRow
            Dim rowviewOsobePartneriListRow As viewOsobePartneriListRow = CType(Me.NewRow,viewOsobePartneriListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ID_Partner, Ime, Prezime}
            rowviewOsobePartneriListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewOsobePartneriListRow)
            Return rowviewOsobePartneriListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_PartnerKontaktOsoba(ByVal ID_PartnerKontaktOsoba As Long) As viewOsobePartneriListRow
            Return CType(Me.Rows.Find(New Object() {ID_PartnerKontaktOsoba}),viewOsobePartneriListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewOsobePartneriListDataTable = CType(MyBase.Clone,viewOsobePartneriListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewOsobePartneriListDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_PartnerKontaktOsoba = MyBase.Columns("ID_PartnerKontaktOsoba")
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnIme = MyBase.Columns("Ime")
            Me.columnPrezime = MyBase.Columns("Prezime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_PartnerKontaktOsoba = New Global.System.Data.DataColumn("ID_PartnerKontaktOsoba", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_PartnerKontaktOsoba)
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
            Me.columnIme = New Global.System.Data.DataColumn("Ime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIme)
            Me.columnPrezime = New Global.System.Data.DataColumn("Prezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_PartnerKontaktOsoba}, true))
            Me.columnID_PartnerKontaktOsoba.AutoIncrement = true
            Me.columnID_PartnerKontaktOsoba.AllowDBNull = false
            Me.columnID_PartnerKontaktOsoba.ReadOnly = true
            Me.columnID_PartnerKontaktOsoba.Unique = true
            Me.columnID_Partner.AllowDBNull = false
            Me.columnIme.MaxLength = 50
            Me.columnPrezime.AllowDBNull = false
            Me.columnPrezime.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewOsobePartneriListRow() As viewOsobePartneriListRow
            Return CType(Me.NewRow,viewOsobePartneriListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewOsobePartneriListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewOsobePartneriListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewOsobePartneriListRowChangedEvent) Is Nothing) Then
                RaiseEvent viewOsobePartneriListRowChanged(Me, New viewOsobePartneriListRowChangeEvent(CType(e.Row,viewOsobePartneriListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewOsobePartneriListRowChangingEvent) Is Nothing) Then
                RaiseEvent viewOsobePartneriListRowChanging(Me, New viewOsobePartneriListRowChangeEvent(CType(e.Row,viewOsobePartneriListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewOsobePartneriListRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewOsobePartneriListRowDeleted(Me, New viewOsobePartneriListRowChangeEvent(CType(e.Row,viewOsobePartneriListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewOsobePartneriListRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewOsobePartneriListRowDeleting(Me, New viewOsobePartneriListRowChangeEvent(CType(e.Row,viewOsobePartneriListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewOsobePartneriListRow(ByVal row As viewOsobePartneriListRow)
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
            attribute2.FixedValue = "viewOsobePartneriListDataTable"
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
    Partial Public Class viewPopisKontakata3BiljeskeDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewPopisKontakata3BiljeskeRow)
        
        Private columnID_kontakta As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnBiljeskaKontakta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewPopisKontakata3Biljeske"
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
        Public ReadOnly Property ID_kontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_kontakta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BiljeskaKontaktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiljeskaKontakta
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewPopisKontakata3BiljeskeRow
            Get
                Return CType(Me.Rows(index),viewPopisKontakata3BiljeskeRow)
            End Get
        End Property
        
        Public Event viewPopisKontakata3BiljeskeRowChanging As viewPopisKontakata3BiljeskeRowChangeEventHandler
        
        Public Event viewPopisKontakata3BiljeskeRowChanged As viewPopisKontakata3BiljeskeRowChangeEventHandler
        
        Public Event viewPopisKontakata3BiljeskeRowDeleting As viewPopisKontakata3BiljeskeRowChangeEventHandler
        
        Public Event viewPopisKontakata3BiljeskeRowDeleted As viewPopisKontakata3BiljeskeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewPopisKontakata3BiljeskeRow(ByVal row As viewPopisKontakata3BiljeskeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewPopisKontakata3BiljeskeRow(ByVal ID_kontakta As Long, ByVal Datum As Date, ByVal BiljeskaKontakta As String) As viewPopisKontakata3BiljeskeRow
            Dim rowviewPopisKontakata3BiljeskeRow As viewPopisKontakata3BiljeskeRow = CType(Me.NewRow,viewPopisKontakata3BiljeskeRow)
            Dim columnValuesArray() As Object = New Object() {ID_kontakta, Datum, BiljeskaKontakta}
            rowviewPopisKontakata3BiljeskeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewPopisKontakata3BiljeskeRow)
            Return rowviewPopisKontakata3BiljeskeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewPopisKontakata3BiljeskeDataTable = CType(MyBase.Clone,viewPopisKontakata3BiljeskeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewPopisKontakata3BiljeskeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_kontakta = MyBase.Columns("ID_kontakta")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnBiljeskaKontakta = MyBase.Columns("BiljeskaKontakta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_kontakta = New Global.System.Data.DataColumn("ID_kontakta", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_kontakta)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnBiljeskaKontakta = New Global.System.Data.DataColumn("BiljeskaKontakta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiljeskaKontakta)
            Me.columnID_kontakta.AllowDBNull = false
            Me.columnDatum.AllowDBNull = false
            Me.columnBiljeskaKontakta.AllowDBNull = false
            Me.columnBiljeskaKontakta.MaxLength = 2000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewPopisKontakata3BiljeskeRow() As viewPopisKontakata3BiljeskeRow
            Return CType(Me.NewRow,viewPopisKontakata3BiljeskeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewPopisKontakata3BiljeskeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewPopisKontakata3BiljeskeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewPopisKontakata3BiljeskeRowChangedEvent) Is Nothing) Then
                RaiseEvent viewPopisKontakata3BiljeskeRowChanged(Me, New viewPopisKontakata3BiljeskeRowChangeEvent(CType(e.Row,viewPopisKontakata3BiljeskeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewPopisKontakata3BiljeskeRowChangingEvent) Is Nothing) Then
                RaiseEvent viewPopisKontakata3BiljeskeRowChanging(Me, New viewPopisKontakata3BiljeskeRowChangeEvent(CType(e.Row,viewPopisKontakata3BiljeskeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewPopisKontakata3BiljeskeRowDeletedEvent) Is Nothing) Then
                RaiseEvent viewPopisKontakata3BiljeskeRowDeleted(Me, New viewPopisKontakata3BiljeskeRowChangeEvent(CType(e.Row,viewPopisKontakata3BiljeskeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewPopisKontakata3BiljeskeRowDeletingEvent) Is Nothing) Then
                RaiseEvent viewPopisKontakata3BiljeskeRowDeleting(Me, New viewPopisKontakata3BiljeskeRowChangeEvent(CType(e.Row,viewPopisKontakata3BiljeskeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewPopisKontakata3BiljeskeRow(ByVal row As viewPopisKontakata3BiljeskeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
