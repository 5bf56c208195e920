Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewImenikKontaktOsobaDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewImenikKontaktOsobaRow)
        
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
            attribute2.FixedValue = "viewImenikKontaktOsobaDataTable"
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
    Public Class tblLicDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblLicRow)
        
        Private columnIDLic As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnIdentitet As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblLic"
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
        Public ReadOnly Property IDLicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDLic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentitetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentitet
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tblLicRow
            Get
                Return CType(Me.Rows(index),tblLicRow)
            End Get
        End Property
        
        Public Event tblLicRowChanging As tblLicRowChangeEventHandler
        
        Public Event tblLicRowChanged As tblLicRowChangeEventHandler
        
        Public Event tblLicRowDeleting As tblLicRowChangeEventHandler
        
        Public Event tblLicRowDeleted As tblLicRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblLicRow(ByVal row As tblLicRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblLicRow(ByVal Naziv As String, ByVal Identitet As String) As tblLicRow
            Dim rowtblLicRow As tblLicRow = CType(Me.NewRow,tblLicRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Naziv, Identitet}
            rowtblLicRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblLicRow)
            Return rowtblLicRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDLic(ByVal IDLic As Integer) As tblLicRow
            Return CType(Me.Rows.Find(New Object() {IDLic}),tblLicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblLicDataTable = CType(MyBase.Clone,tblLicDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblLicDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDLic = MyBase.Columns("IDLic")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnIdentitet = MyBase.Columns("Identitet")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDLic = New Global.System.Data.DataColumn("IDLic", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDLic)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnIdentitet = New Global.System.Data.DataColumn("Identitet", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentitet)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDLic}, true))
            Me.columnIDLic.AutoIncrement = true
            Me.columnIDLic.AutoIncrementSeed = -1
            Me.columnIDLic.AutoIncrementStep = -1
            Me.columnIDLic.AllowDBNull = false
            Me.columnIDLic.ReadOnly = true
            Me.columnIDLic.Unique = true
            Me.columnNaziv.MaxLength = 50
            Me.columnIdentitet.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblLicRow() As tblLicRow
            Return CType(Me.NewRow,tblLicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblLicRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblLicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblLicRowChangedEvent) Is Nothing) Then
                RaiseEvent tblLicRowChanged(Me, New tblLicRowChangeEvent(CType(e.Row,tblLicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblLicRowChangingEvent) Is Nothing) Then
                RaiseEvent tblLicRowChanging(Me, New tblLicRowChangeEvent(CType(e.Row,tblLicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblLicRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblLicRowDeleted(Me, New tblLicRowChangeEvent(CType(e.Row,tblLicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblLicRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblLicRowDeleting(Me, New tblLicRowChangeEvent(CType(e.Row,tblLicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblLicRow(ByVal row As tblLicRow)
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
            attribute2.FixedValue = "tblLicDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbkBiljeskeKontaktiRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbkBiljeskeKontakti As tbkBiljeskeKontaktiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbkBiljeskeKontakti = CType(Me.Table,tbkBiljeskeKontaktiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_BiljeskaKontakta() As Long
            Get
                Return CType(Me(Me.tabletbkBiljeskeKontakti.ID_BiljeskaKontaktaColumn),Long)
            End Get
            Set
                Me(Me.tabletbkBiljeskeKontakti.ID_BiljeskaKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_kontakta() As Long
            Get
                Return CType(Me(Me.tabletbkBiljeskeKontakti.ID_kontaktaColumn),Long)
            End Get
            Set
                Me(Me.tabletbkBiljeskeKontakti.ID_kontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Return CType(Me(Me.tabletbkBiljeskeKontakti.DatumColumn),Date)
            End Get
            Set
                Me(Me.tabletbkBiljeskeKontakti.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BiljeskaKontakta() As String
            Get
                Return CType(Me(Me.tabletbkBiljeskeKontakti.BiljeskaKontaktaColumn),String)
            End Get
            Set
                Me(Me.tabletbkBiljeskeKontakti.BiljeskaKontaktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblKontaktiRow() As tblKontaktiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_tbkBiljeskeKontakti_tblKontakti")),tblKontaktiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_tbkBiljeskeKontakti_tblKontakti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viewKontaktiRow() As viewKontaktiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tbkBiljeskeKontakti_viewKontakti")),viewKontaktiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tbkBiljeskeKontakti_viewKontakti"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAppUsersRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAppUsers As tblAppUsersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAppUsers = CType(Me.Table,tblAppUsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Djelatnik() As Long
            Get
                Return CType(Me(Me.tabletblAppUsers.ID_DjelatnikColumn),Long)
            End Get
            Set
                Me(Me.tabletblAppUsers.ID_DjelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ime() As String
            Get
                Return CType(Me(Me.tabletblAppUsers.ImeColumn),String)
            End Get
            Set
                Me(Me.tabletblAppUsers.ImeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prezime() As String
            Get
                Return CType(Me(Me.tabletblAppUsers.PrezimeColumn),String)
            End Get
            Set
                Me(Me.tabletblAppUsers.PrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Return CType(Me(Me.tabletblAppUsers.usernameColumn),String)
            End Get
            Set
                Me(Me.tabletblAppUsers.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property password() As String
            Get
                Return CType(Me(Me.tabletblAppUsers.passwordColumn),String)
            End Get
            Set
                Me(Me.tabletblAppUsers.passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmailBuisness() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppUsers.EmailBuisnessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailBuisness' in table 'tblAppUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppUsers.EmailBuisnessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aktivan() As Boolean
            Get
                Return CType(Me(Me.tabletblAppUsers.AktivanColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblAppUsers.AktivanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jezik() As String
            Get
                Return CType(Me(Me.tabletblAppUsers.JezikColumn),String)
            End Get
            Set
                Me(Me.tabletblAppUsers.JezikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppUsers.TelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefon' in table 'tblAppUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppUsers.TelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSM() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppUsers.GSMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSM' in table 'tblAppUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppUsers.GSMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_UserGroup() As Integer
            Get
                Return CType(Me(Me.tabletblAppUsers.ID_UserGroupColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAppUsers.ID_UserGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImePrezime() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppUsers.ImePrezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImePrezime' in table 'tblAppUsers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppUsers.ImePrezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailBuisnessNull() As Boolean
            Return Me.IsNull(Me.tabletblAppUsers.EmailBuisnessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailBuisnessNull()
            Me(Me.tabletblAppUsers.EmailBuisnessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tabletblAppUsers.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonNull()
            Me(Me.tabletblAppUsers.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSMNull() As Boolean
            Return Me.IsNull(Me.tabletblAppUsers.GSMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSMNull()
            Me(Me.tabletblAppUsers.GSMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImePrezimeNull() As Boolean
            Return Me.IsNull(Me.tabletblAppUsers.ImePrezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImePrezimeNull()
            Me(Me.tabletblAppUsers.ImePrezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblKontaktiRows() As tblKontaktiRow()
            If (Me.Table.ChildRelations("FK_tblKontakti_tblDjelatnik") Is Nothing) Then
                Return New tblKontaktiRow(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_tblKontakti_tblDjelatnik")),tblKontaktiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblVELLELOROsnovnoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblVELLELOROsnovno = CType(Me.Table,tblVELLELOROsnovnoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_VELLELOROsnovno() As Long
            Get
                Return CType(Me(Me.tabletblVELLELOROsnovno.ID_VELLELOROsnovnoColumn),Long)
            End Get
            Set
                Me(Me.tabletblVELLELOROsnovno.ID_VELLELOROsnovnoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
