Option Strict Off
Option Explicit On

Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDrzavaDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDrzavaRow)
        
        Public ddjel As Boolean = False
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "tblDrzava"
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
        Public ReadOnly Property DrzavaSkracenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrzavaSkraceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PozivniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPozivniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDrzavaRow
            Get
                Return CType(Me.Rows(index),tblDrzavaRow)
            End Get
        End Property
        
        Public Event tblDrzavaRowChanging As tblDrzavaRowChangeEventHandler
        
        Public Event tblDrzavaRowChanged As tblDrzavaRowChangeEventHandler
        
        Public Event tblDrzavaRowDeleting As tblDrzavaRowChangeEventHandler
        
        Public Event tblDrzavaRowDeleted As tblDrzavaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblDrzavaRow(ByVal row As tblDrzavaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblDrzavaRow(ByVal Drzava As String, ByVal DrzavaSkraceno As String, ByVal PozivniBroj As String, ByVal Column1 As String) As tblDrzavaRow
            Dim rowtblDrzavaRow As tblDrzavaRow = CType(Me.NewRow,tblDrzavaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Drzava, DrzavaSkraceno, PozivniBroj, Column1}
            rowtblDrzavaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDrzavaRow)
            Return rowtblDrzavaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblDrzavaRow(ByVal Drzava As String, ByVal DrzavaSkraceno As String, ByVal PozivniBroj As String) As tblDrzavaRow
            Dim rowtblDrzavaRow As tblDrzavaRow = CType(Me.NewRow,tblDrzavaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Drzava, DrzavaSkraceno, PozivniBroj, Nothing}
            rowtblDrzavaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDrzavaRow)
            Return rowtblDrzavaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Drzava(ByVal ID_Drzava As Long) As tblDrzavaRow
            Return CType(Me.Rows.Find(New Object() {ID_Drzava}),tblDrzavaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDrzavaDataTable = CType(MyBase.Clone,tblDrzavaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDrzavaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Drzava = MyBase.Columns("ID_Drzava")
            Me.columnDrzava = MyBase.Columns("Drzava")
            Me.columnDrzavaSkraceno = MyBase.Columns("DrzavaSkraceno")
            Me.columnPozivniBroj = MyBase.Columns("PozivniBroj")
            Me.columnColumn1 = MyBase.Columns("Column1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Drzava = New Global.System.Data.DataColumn("ID_Drzava", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Drzava)
            Me.columnDrzava = New Global.System.Data.DataColumn("Drzava", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzava)
            Me.columnDrzavaSkraceno = New Global.System.Data.DataColumn("DrzavaSkraceno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzavaSkraceno)
            Me.columnPozivniBroj = New Global.System.Data.DataColumn("PozivniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozivniBroj)
            Me.columnColumn1 = New Global.System.Data.DataColumn("Column1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Drzava}, true))
            Me.columnID_Drzava.AutoIncrement = true
            Me.columnID_Drzava.AllowDBNull = false
            Me.columnID_Drzava.ReadOnly = true
            Me.columnID_Drzava.Unique = true
            Me.columnDrzava.AllowDBNull = false
            Me.columnDrzava.MaxLength = 100
            Me.columnDrzavaSkraceno.AllowDBNull = false
            Me.columnDrzavaSkraceno.MaxLength = 3
            Me.columnPozivniBroj.MaxLength = 4
            Me.columnColumn1.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblDrzavaRow() As tblDrzavaRow
            Return CType(Me.NewRow,tblDrzavaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDrzavaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDrzavaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.Column1Column.Expression = "Drzava + ' - ' +  DrzavaSkraceno"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblDrzavaRowChangedEvent) Is Nothing) Then
                RaiseEvent tblDrzavaRowChanged(Me, New tblDrzavaRowChangeEvent(CType(e.Row,tblDrzavaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblDrzavaRowChangingEvent) Is Nothing) Then
                RaiseEvent tblDrzavaRowChanging(Me, New tblDrzavaRowChangeEvent(CType(e.Row,tblDrzavaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblDrzavaRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblDrzavaRowDeleted(Me, New tblDrzavaRowChangeEvent(CType(e.Row,tblDrzavaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblDrzavaRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblDrzavaRowDeleting(Me, New tblDrzavaRowChangeEvent(CType(e.Row,tblDrzavaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblDrzavaRow(ByVal row As tblDrzavaRow)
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
            attribute2.FixedValue = "tblDrzavaDataTable"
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
        
        Private Sub tblDrzavaDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = "ID_Drzava") And djeluj Then
                If Not frmPocetna._ID_Drzava.Contains(e.ProposedValue) Then frmPocetna._ID_Drzava.Add(e.ProposedValue)
            End If

        End Sub

        Private Sub tblDrzavaDataTable_TableNewRow(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs) Handles Me.TableNewRow

            If djeluj Then
                If Not frmPocetna._ID_Drzava.Contains(e.Row.Item(0)) Then frmPocetna._ID_Drzava.Add(e.Row.Item(0))
            End If

        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblGradDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGradRow)
        
        Private columnID_Grad As Global.System.Data.DataColumn
        
        Private columnID_Drzava As Global.System.Data.DataColumn
        
        Private columnNazivGrada As Global.System.Data.DataColumn
        
        Private columnPozivniBroj As Global.System.Data.DataColumn
        
        Public ddjel As Boolean = False
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblGrad"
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
        Public ReadOnly Property ID_GradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Grad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_DrzavaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Drzava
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblGradRow
            Get
                Return CType(Me.Rows(index),tblGradRow)
            End Get
        End Property
        
        Public Event tblGradRowChanging As tblGradRowChangeEventHandler
        
        Public Event tblGradRowChanged As tblGradRowChangeEventHandler
        
        Public Event tblGradRowDeleting As tblGradRowChangeEventHandler
        
        Public Event tblGradRowDeleted As tblGradRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblGradRow(ByVal row As tblGradRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblGradRow(ByVal parenttblDrzavaRowByFK_tblGrad_tblDrzava As tblDrzavaRow, ByVal NazivGrada As String, ByVal PozivniBroj As String) As tblGradRow
            Dim rowtblGradRow As tblGradRow = CType(Me.NewRow,tblGradRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, NazivGrada, PozivniBroj}
            If (Not (parenttblDrzavaRowByFK_tblGrad_tblDrzava) Is Nothing) Then
                columnValuesArray(1) = parenttblDrzavaRowByFK_tblGrad_tblDrzava(0)
            End If
            rowtblGradRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblGradRow)
            Return rowtblGradRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_Grad(ByVal ID_Grad As Long) As tblGradRow
            Return CType(Me.Rows.Find(New Object() {ID_Grad}),tblGradRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblGradDataTable = CType(MyBase.Clone,tblGradDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblGradDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Grad = MyBase.Columns("ID_Grad")
            Me.columnID_Drzava = MyBase.Columns("ID_Drzava")
            Me.columnNazivGrada = MyBase.Columns("NazivGrada")
            Me.columnPozivniBroj = MyBase.Columns("PozivniBroj")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Grad = New Global.System.Data.DataColumn("ID_Grad", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Grad)
            Me.columnID_Drzava = New Global.System.Data.DataColumn("ID_Drzava", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Drzava)
            Me.columnNazivGrada = New Global.System.Data.DataColumn("NazivGrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivGrada)
            Me.columnPozivniBroj = New Global.System.Data.DataColumn("PozivniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozivniBroj)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Grad}, true))
            Me.columnID_Grad.AutoIncrement = true
            Me.columnID_Grad.AllowDBNull = false
            Me.columnID_Grad.ReadOnly = true
            Me.columnID_Grad.Unique = true
            Me.columnID_Drzava.AllowDBNull = false
            Me.columnNazivGrada.AllowDBNull = false
            Me.columnNazivGrada.MaxLength = 100
            Me.columnPozivniBroj.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblGradRow() As tblGradRow
            Return CType(Me.NewRow,tblGradRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblGradRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblGradRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblGradRowChangedEvent) Is Nothing) Then
                RaiseEvent tblGradRowChanged(Me, New tblGradRowChangeEvent(CType(e.Row,tblGradRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblGradRowChangingEvent) Is Nothing) Then
                RaiseEvent tblGradRowChanging(Me, New tblGradRowChangeEvent(CType(e.Row,tblGradRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
