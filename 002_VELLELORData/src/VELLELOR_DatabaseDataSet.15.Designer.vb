Partial Public Class VELLELOR_DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class viewAdresarPartnera1DataTable
        Inherits Global.System.Data.TypedTableBase(Of viewAdresarPartnera1Row)
        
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
        Public ReadOnly Property ID_DjelatnostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Djelatnost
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
        Public ReadOnly Property PorezniBrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorezniBroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DjelatnostDodOpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDjelatnostDodOpis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VlasnikObrtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVlasnikObrta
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
        Public ReadOnly Property NazivDjelatnostiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivDjelatnosti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewAdresarPartnera1Row
            Get
                Return CType(Me.Rows(index),viewAdresarPartnera1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddviewAdresarPartnera1Row(ByVal row As viewAdresarPartnera1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewAdresarPartnera1Row(ByVal NazivFirme As String, ByVal UlicaKbr As String, ByVal NazivGrada As String, ByVal Drzava As String, ByVal PostanskiBroj As String, ByVal ID_Drzava As Long, ByVal ID_Grad As Long, ByVal Dobavljac As Boolean, ByVal Kupac As Boolean, ByVal Obrt As Boolean, ByVal ID_Djelatnost As Long, ByVal PozivniBroj As String, ByVal PozivniGrad As String, ByVal PorezniBroj As String, ByVal DjelatnostDodOpis As String, ByVal Web As String, ByVal VlasnikObrta As String, ByVal Email As String, ByVal TelBr1 As String, ByVal FaxBr1 As String, ByVal Napomena As String, ByVal NazivDjelatnosti As String, ByVal Telefon As String, ByVal Fax As String) As viewAdresarPartnera1Row
            Dim rowviewAdresarPartnera1Row As viewAdresarPartnera1Row = CType(Me.NewRow,viewAdresarPartnera1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivFirme, UlicaKbr, NazivGrada, Drzava, PostanskiBroj, ID_Drzava, ID_Grad, Dobavljac, Kupac, Obrt, ID_Djelatnost, PozivniBroj, PozivniGrad, PorezniBroj, DjelatnostDodOpis, Web, VlasnikObrta, Email, TelBr1, FaxBr1, Napomena, NazivDjelatnosti, Telefon, Fax}
            rowviewAdresarPartnera1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewAdresarPartnera1Row)
            Return rowviewAdresarPartnera1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddviewAdresarPartnera1Row(ByVal NazivFirme As String, ByVal UlicaKbr As String, ByVal NazivGrada As String, ByVal Drzava As String, ByVal PostanskiBroj As String, ByVal ID_Drzava As Long, ByVal ID_Grad As Long, ByVal Dobavljac As Boolean, ByVal Kupac As Boolean, ByVal Obrt As Boolean, ByVal ID_Djelatnost As Long, ByVal PozivniBroj As String, ByVal PozivniGrad As String, ByVal PorezniBroj As String, ByVal DjelatnostDodOpis As String, ByVal Web As String, ByVal VlasnikObrta As String, ByVal Email As String, ByVal TelBr1 As String, ByVal FaxBr1 As String, ByVal Napomena As String, ByVal NazivDjelatnosti As String) As viewAdresarPartnera1Row
            Dim rowviewAdresarPartnera1Row As viewAdresarPartnera1Row = CType(Me.NewRow,viewAdresarPartnera1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, NazivFirme, UlicaKbr, NazivGrada, Drzava, PostanskiBroj, ID_Drzava, ID_Grad, Dobavljac, Kupac, Obrt, ID_Djelatnost, PozivniBroj, PozivniGrad, PorezniBroj, DjelatnostDodOpis, Web, VlasnikObrta, Email, TelBr1, FaxBr1, Napomena, NazivDjelatnosti, Nothing, Nothing}
            rowviewAdresarPartnera1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowviewAdresarPartnera1Row)
            Return rowviewAdresarPartnera1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_PartnerID_DrzavaID_Grad(ByVal ID_Partner As Long, ByVal ID_Drzava As Long, ByVal ID_Grad As Long) As viewAdresarPartnera1Row
            Return CType(Me.Rows.Find(New Object() {ID_Partner, ID_Drzava, ID_Grad}),viewAdresarPartnera1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As viewAdresarPartnera1DataTable = CType(MyBase.Clone,viewAdresarPartnera1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New viewAdresarPartnera1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_Partner = MyBase.Columns("ID_Partner")
            Me.columnNazivFirme = MyBase.Columns("NazivFirme")
            Me.columnUlicaKbr = MyBase.Columns("UlicaKbr")
            Me.columnNazivGrada = MyBase.Columns("NazivGrada")
            Me.columnDrzava = MyBase.Columns("Drzava")
            Me.columnPostanskiBroj = MyBase.Columns("PostanskiBroj")
            Me.columnID_Drzava = MyBase.Columns("ID_Drzava")
            Me.columnID_Grad = MyBase.Columns("ID_Grad")
            Me.columnDobavljac = MyBase.Columns("Dobavljac")
            Me.columnKupac = MyBase.Columns("Kupac")
            Me.columnObrt = MyBase.Columns("Obrt")
            Me.columnID_Djelatnost = MyBase.Columns("ID_Djelatnost")
            Me.columnPozivniBroj = MyBase.Columns("PozivniBroj")
            Me.columnPozivniGrad = MyBase.Columns("PozivniGrad")
            Me.columnPorezniBroj = MyBase.Columns("PorezniBroj")
            Me.columnDjelatnostDodOpis = MyBase.Columns("DjelatnostDodOpis")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnVlasnikObrta = MyBase.Columns("VlasnikObrta")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnTelBr1 = MyBase.Columns("TelBr1")
            Me.columnFaxBr1 = MyBase.Columns("FaxBr1")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnNazivDjelatnosti = MyBase.Columns("NazivDjelatnosti")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnFax = MyBase.Columns("Fax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_Partner = New Global.System.Data.DataColumn("ID_Partner", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Partner)
            Me.columnNazivFirme = New Global.System.Data.DataColumn("NazivFirme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivFirme)
            Me.columnUlicaKbr = New Global.System.Data.DataColumn("UlicaKbr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlicaKbr)
            Me.columnNazivGrada = New Global.System.Data.DataColumn("NazivGrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivGrada)
            Me.columnDrzava = New Global.System.Data.DataColumn("Drzava", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrzava)
            Me.columnPostanskiBroj = New Global.System.Data.DataColumn("PostanskiBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostanskiBroj)
            Me.columnID_Drzava = New Global.System.Data.DataColumn("ID_Drzava", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Drzava)
            Me.columnID_Grad = New Global.System.Data.DataColumn("ID_Grad", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Grad)
            Me.columnDobavljac = New Global.System.Data.DataColumn("Dobavljac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDobavljac)
            Me.columnKupac = New Global.System.Data.DataColumn("Kupac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKupac)
            Me.columnObrt = New Global.System.Data.DataColumn("Obrt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObrt)
            Me.columnID_Djelatnost = New Global.System.Data.DataColumn("ID_Djelatnost", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Djelatnost)
            Me.columnPozivniBroj = New Global.System.Data.DataColumn("PozivniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozivniBroj)
            Me.columnPozivniGrad = New Global.System.Data.DataColumn("PozivniGrad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPozivniGrad)
            Me.columnPorezniBroj = New Global.System.Data.DataColumn("PorezniBroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorezniBroj)
            Me.columnDjelatnostDodOpis = New Global.System.Data.DataColumn("DjelatnostDodOpis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnostDodOpis)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnVlasnikObrta = New Global.System.Data.DataColumn("VlasnikObrta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVlasnikObrta)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnTelBr1 = New Global.System.Data.DataColumn("TelBr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelBr1)
            Me.columnFaxBr1 = New Global.System.Data.DataColumn("FaxBr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxBr1)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnNazivDjelatnosti = New Global.System.Data.DataColumn("NazivDjelatnosti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazivDjelatnosti)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_Partner, Me.columnID_Drzava, Me.columnID_Grad}, true))
            Me.columnID_Partner.AutoIncrement = true
            Me.columnID_Partner.AllowDBNull = false
            Me.columnID_Partner.ReadOnly = true
            Me.columnNazivFirme.AllowDBNull = false
            Me.columnNazivFirme.MaxLength = 100
            Me.columnUlicaKbr.MaxLength = 150
            Me.columnNazivGrada.AllowDBNull = false
            Me.columnNazivGrada.MaxLength = 100
            Me.columnDrzava.AllowDBNull = false
            Me.columnDrzava.MaxLength = 100
            Me.columnPostanskiBroj.MaxLength = 10
            Me.columnID_Drzava.AllowDBNull = false
            Me.columnID_Grad.AllowDBNull = false
            Me.columnID_Djelatnost.AllowDBNull = false
            Me.columnPozivniBroj.MaxLength = 4
            Me.columnPozivniGrad.MaxLength = 5
            Me.columnPorezniBroj.MaxLength = 50
            Me.columnDjelatnostDodOpis.MaxLength = 150
            Me.columnWeb.MaxLength = 200
            Me.columnVlasnikObrta.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnTelBr1.MaxLength = 50
            Me.columnFaxBr1.MaxLength = 50
            Me.columnNapomena.MaxLength = 300
            Me.columnNazivDjelatnosti.AllowDBNull = false
            Me.columnNazivDjelatnosti.MaxLength = 100
            Me.columnTelefon.ReadOnly = true
            Me.columnFax.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewviewAdresarPartnera1Row() As viewAdresarPartnera1Row
            Return CType(Me.NewRow,viewAdresarPartnera1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New viewAdresarPartnera1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(viewAdresarPartnera1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.TelefonColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(PozivniGrad,'++')+') ' + telbr1"
            Me.FaxColumn.Expression = "'(++ '+isnull(PozivniBroj,'++')+' '+isnull(PozivniGrad,'++')+') ' + faxbr1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.viewAdresarPartnera1RowChangedEvent) Is Nothing) Then
                RaiseEvent viewAdresarPartnera1RowChanged(Me, New viewAdresarPartnera1RowChangeEvent(CType(e.Row,viewAdresarPartnera1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.viewAdresarPartnera1RowChangingEvent) Is Nothing) Then
                RaiseEvent viewAdresarPartnera1RowChanging(Me, New viewAdresarPartnera1RowChangeEvent(CType(e.Row,viewAdresarPartnera1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.viewAdresarPartnera1RowDeletedEvent) Is Nothing) Then
                RaiseEvent viewAdresarPartnera1RowDeleted(Me, New viewAdresarPartnera1RowChangeEvent(CType(e.Row,viewAdresarPartnera1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.viewAdresarPartnera1RowDeletingEvent) Is Nothing) Then
                RaiseEvent viewAdresarPartnera1RowDeleting(Me, New viewAdresarPartnera1RowChangeEvent(CType(e.Row,viewAdresarPartnera1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveviewAdresarPartnera1Row(ByVal row As viewAdresarPartnera1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VELLELOR_DatabaseDataSet = New VELLELOR_DatabaseDataSet()
            Dim any3 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any3.Namespace = "http://www.w3.org/2001/XMLSchema"
            any3.MinOccurs = New Decimal(0)
            any3.MaxOccurs = Decimal.MaxValue
            any3.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any3)
            Dim any4 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any4.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any4.MinOccurs = New Decimal(1)
            any4.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any4)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "viewAdresarPartnera1DataTable"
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
    Partial Public Class viewDistinctKontaktiDataTable
        Inherits Global.System.Data.TypedTableBase(Of viewDistinctKontaktiRow)
        
        Private columnNazivProjekta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "viewDistinctKontakti"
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
        Public ReadOnly Property NazivProjektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNazivProjekta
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As viewDistinctKontaktiRow
            Get
                Return CType(Me.Rows(index),viewDistinctKontaktiRow)
            End Get
        End Property
        
        Public Event viewDistinctKontaktiRowChanging As viewDistinctKontaktiRowChangeEventHandler
        
        Public Event viewDistinctKontaktiRowChanged As viewDistinctKontaktiRowChangeEventHandler
        
    End Class
    
End Class
