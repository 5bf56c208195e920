' Stand-in for Crystal Reports' engine (CrystalDecisions.CrystalReports.Engine: ReportDocument,
' ReportClass), which can't be had here. No report renderer is rebuilt: a report is its data rows
' plus the texts of its text objects and formula fields, and the viewer, Export and PrintToPrinter
' show those plainly.
'
' Report definition format. A ReportClass loads its definition from the resource that its
' FullResourceName names (else the one ending in "." & ResourceName) in the report class's
' assembly. In this stand-in that ".rpt" file is plain XML, added to the report's project as
' <EmbeddedResource Include="PopisKontakataReport.rpt" />, so that its manifest name is
' "RootNamespace.PopisKontakataReport.rpt":
'
'   <report table="viewKontakti" columns="IDkontakta,NazivProjekta,Djelatnik" rowsPerPage="25">
'     <section name="Section1">                           sections in report order: Sections(0), (1) ...
'       <text name="ReportName">Popis kontakata</text>     TextObject: its text is shown above the rows
'       <text name="Text4" column="IDkontakta">ID</text>   TextObject with column=: the column's heading
'       <field name="strFilter" formula="strFilter" />      FieldObject; with formula=, shows that formula
'       <box name="boxFilter" bottom="400" />              BoxObject
'       <blob name="LogotipFirme1" width="1440" height="720" />   BlobFieldObject
'     </section>
'     <formula name="strFilter">""</formula>                FormulaFieldDefinition (DataDefinition.FormulaFields)
'     <subreport name="osobe" table="vievOsobeKontaktiKontakti" link="IDkontakta=IDkontakta">
'       sections and formulas, as in a report               Subreports("osobe")
'     </subreport>
'   </report>
'
' Every object takes name= and may take left=, width=, height= (integers, twips).
' table=: the DataTable of the data source (SetDataSource) that the report lists; without it, the
'   DataTable given, or the data set's first table that has rows.
' columns=: the columns shown, in that order; without it, every column but binary ones.
' rowsPerPage=: rows of the main table on one page (default 25).
' link= (subreports only): "own column=main column"; the viewer then shows only the subreport rows of
'   the main rows on the page. A subreport reads its table from the main report's data source.
' Texts are shown only for sections whose SectionFormat.EnableSuppress is False. A formula that joins
' with + quoted strings ("..."), chr(n), totext(CurrentDate) and totext(PageNumber + n) shows its value;
' any other formula shows its text as it is.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports CrystalDecisions.Shared

Namespace CrystalReports.Engine

    ''' <summary>A report: its definition (sections, objects, formulas, subreports) and its data.</summary>
    Public Class ReportDocument
        Inherits Component

        Private _definition As New ReportDefinition
        Private _dataDefinition As New DataDefinition
        Private _subreports As New NamedItems(Of ReportDocument)
        Private _parent As ReportDocument
        Private _data As Object
        Private _table As String
        Private _columns As String()
        Private _link As String()
        Private _rowsPerPage As Integer = 25

        Public Property Name As String

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property Subreports As NamedItems(Of ReportDocument)
            Get
                Return _subreports
            End Get
        End Property

        ''' <summary>The DataSet or DataTable the report lists; its subreports read the same.</summary>
        Public Sub SetDataSource(ByVal dataSource As Object)
            _data = dataSource
        End Sub

        ''' <summary>Reads a definition (see the format at the top of this file).</summary>
        Protected Friend Sub LoadDefinition(ByVal report As XElement)
            _definition = New ReportDefinition
            _dataDefinition = New DataDefinition
            _subreports = New NamedItems(Of ReportDocument)
            _table = CStr(report.Attribute("table"))
            _columns = Split(CStr(report.Attribute("columns")), ",")
            _link = Split(CStr(report.Attribute("link")), "=")
            If report.Attribute("rowsPerPage") IsNot Nothing Then _rowsPerPage = CInt(report.Attribute("rowsPerPage"))
            For Each el As XElement In report.Elements()
                Select Case el.Name.LocalName
                    Case "section"
                        Dim sec As New Section(CStr(el.Attribute("name")))
                        For Each o As XElement In el.Elements()
                            Dim obj As ReportObject = ReportObject.FromDefinition(o)
                            sec.ReportObjects.Add(obj.Name, obj)
                            _definition.ReportObjects.Add(obj.Name, obj)
                        Next
                        _definition.Sections.Add(sec.Name, sec)
                    Case "formula"
                        Dim f As New FormulaFieldDefinition With {.Name = CStr(el.Attribute("name")), .Text = el.Value}
                        _dataDefinition.FormulaFields.Add(f.Name, f)
                    Case "subreport"
                        Dim subreport As New ReportDocument With {.Name = CStr(el.Attribute("name")), ._parent = Me}
                        subreport.LoadDefinition(el)
                        _subreports.Add(subreport.Name, subreport)
                    Case Else
                        Throw New FormatException("Unknown element <" & el.Name.LocalName & "> in a report definition.")
                End Select
            Next
        End Sub

        Private Shared Function Split(ByVal text As String, ByVal separator As String) As String()
            If String.IsNullOrEmpty(text) Then Return Nothing
            Return text.Split(separator.ToCharArray()).Select(Function(s) s.Trim()).ToArray()
        End Function

        Friend ReadOnly Property RowsPerPage As Integer
            Get
                Return Math.Max(1, _rowsPerPage)
            End Get
        End Property

        ''' <summary>The table this report lists, from its own or its main report's data source.</summary>
        Friend Function Table() As DataTable
            Dim source As Object = If(_parent Is Nothing, _data, _parent._data)
            Dim dt As DataTable = TryCast(source, DataTable)
            Dim ds As DataSet = If(dt Is Nothing, TryCast(source, DataSet), dt.DataSet)
            If String.IsNullOrEmpty(_table) Then
                If dt IsNot Nothing OrElse ds Is Nothing Then Return dt
                Return ds.Tables.Cast(Of DataTable)().FirstOrDefault(Function(t) t.Rows.Count > 0)
            End If
            If ds IsNot Nothing AndAlso ds.Tables.Contains(_table) Then Return ds.Tables(_table)
            If dt IsNot Nothing AndAlso dt.TableName = _table Then Return dt
            Return Nothing
        End Function

        ''' <summary>The rows shown; for a linked subreport, only those of the given main rows.</summary>
        Friend Function Rows(Optional ByVal mainRows As IEnumerable(Of DataRow) = Nothing) As List(Of DataRow)
            Dim dt As DataTable = Table()
            If dt Is Nothing Then Return New List(Of DataRow)
            Dim all = dt.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted)
            If _link Is Nothing OrElse mainRows Is Nothing Then Return all.ToList()
            Dim keys As New HashSet(Of String)(mainRows.Select(Function(r) Convert.ToString(r(_link(1)))))
            Return all.Where(Function(r) keys.Contains(Convert.ToString(r(_link(0))))).ToList()
        End Function

        ''' <summary>The columns shown, each with its heading (a text object naming it, else its name).</summary>
        Friend Function Columns() As List(Of KeyValuePair(Of String, String))
            Dim result As New List(Of KeyValuePair(Of String, String))
            Dim dt As DataTable = Table()
            If dt Is Nothing Then Return result
            Dim names As IEnumerable(Of String) = If(_columns, dt.Columns.Cast(Of DataColumn)().
                Where(Function(c) c.DataType IsNot GetType(Byte())).Select(Function(c) c.ColumnName))
            For Each n As String In names
                Dim heading As TextObject = _definition.ReportObjects.OfType(Of TextObject)().
                    FirstOrDefault(Function(t) String.Equals(t.Column, n, StringComparison.OrdinalIgnoreCase))
                result.Add(New KeyValuePair(Of String, String)(n, If(heading Is Nothing, n, heading.Text)))
            Next
            Return result
        End Function

        ''' <summary>The texts of the shown sections on a page: text objects (not headings) and placed formulas.</summary>
        Friend Function Texts(Optional ByVal page As Integer = 1) As List(Of String)
            Dim result As New List(Of String)
            For Each sec As Section In _definition.Sections
                If sec.SectionFormat.EnableSuppress Then Continue For
                For Each obj As ReportObject In sec.ReportObjects
                    Dim t As TextObject = TryCast(obj, TextObject)
                    Dim f As FieldObject = TryCast(obj, FieldObject)
                    If t IsNot Nothing AndAlso t.Column Is Nothing AndAlso t.Text <> "" Then result.Add(t.Text)
                    If f IsNot Nothing AndAlso f.Formula IsNot Nothing AndAlso _dataDefinition.FormulaFields.Contains(f.Formula) Then
                        Dim shown As String = _dataDefinition.FormulaFields(f.Formula).ShownText(page)
                        If shown <> "" Then result.Add(shown)
                    End If
                Next
            Next
            Return result
        End Function

        ''' <summary>The whole report as lines of text: texts, headings and rows, then each subreport.</summary>
        Friend Function TextLines() As List(Of String)
            Dim lines As New List(Of String)(Texts())
            Dim cols = Columns()
            lines.Add(String.Join(vbTab, cols.Select(Function(c) c.Value)))
            For Each r As DataRow In Rows()
                lines.Add(String.Join(vbTab, cols.Select(Function(c) Convert.ToString(r(c.Key)))))
            Next
            For Each subreport As ReportDocument In _subreports
                lines.Add("")
                lines.AddRange(subreport.TextLines())
            Next
            Return lines
        End Function

        ''' <summary>Writes the report's data to a file: CSV (main table) or text (everything).</summary>
        Public Sub Export(ByVal options As ExportOptions)
            If options.ExportFormatType = ExportFormatType.CharacterSeparatedValues Then
                Dim cols = Columns()
                Dim lines As New List(Of String) From {String.Join(",", cols.Select(Function(c) Csv(c.Value)))}
                For Each r As DataRow In Rows()
                    lines.Add(String.Join(",", cols.Select(Function(c) Csv(Convert.ToString(r(c.Key))))))
                Next
                File.WriteAllLines(options.DiskFileName, lines)
            Else
                File.WriteAllLines(options.DiskFileName, TextLines())
            End If
        End Sub

        Private Shared Function Csv(ByVal value As String) As String
            If value.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return value
            Return """" & value.Replace("""", """""") & """"
        End Function

        ''' <summary>Prints the report's text lines on the default printer; with no printer, nothing.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            If PrinterSettings.InstalledPrinters.Count = 0 Then Return
            Dim lines As List(Of String) = TextLines()
            Dim nextLine As Integer = 0
            Using doc As New PrintDocument(), font As New Font(FontFamily.GenericMonospace, 9)
                doc.PrinterSettings.Copies = CShort(Math.Max(1, nCopies))
                doc.PrinterSettings.Collate = collated
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim y As Single = e.MarginBounds.Top
                        While nextLine < lines.Count AndAlso y + font.Height <= e.MarginBounds.Bottom
                            e.Graphics.DrawString(lines(nextLine), font, Brushes.Black, e.MarginBounds.Left, y)
                            y += font.Height
                            nextLine += 1
                        End While
                        e.HasMorePages = nextLine < lines.Count
                    End Sub
                doc.Print()
            End Using
        End Sub
    End Class

    ''' <summary>Base of a report class: names the embedded definition that Load reads.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Private _resourceName As String
        Private _fullResourceName As String

        Public Overridable Property ResourceName As String
            Get
                Return If(_resourceName, Me.GetType().Name & ".rpt")
            End Get
            Set(ByVal value As String)
                _resourceName = value
            End Set
        End Property

        Public Overridable Property FullResourceName As String
            Get
                Return If(_fullResourceName, Me.GetType().FullName & ".rpt")
            End Get
            Set(ByVal value As String)
                _fullResourceName = value
            End Set
        End Property

        Public Overridable Property NewGenerator As Boolean

        ''' <summary>Loads the definition embedded in the report class's assembly.</summary>
        Public Overridable Sub Load()
            Dim asm As Reflection.Assembly = Me.GetType().Assembly
            Dim resource As String = asm.GetManifestResourceNames().FirstOrDefault(Function(n) n = FullResourceName)
            If resource Is Nothing Then
                resource = asm.GetManifestResourceNames().FirstOrDefault(Function(n) n.EndsWith("." & ResourceName, StringComparison.OrdinalIgnoreCase))
            End If
            If resource Is Nothing Then
                Throw New FileNotFoundException("The report definition " & FullResourceName & " is not embedded in " & asm.GetName().Name & ".")
            End If
            Using stream As Stream = asm.GetManifestResourceStream(resource)
                LoadDefinition(XDocument.Load(stream).Root)
            End Using
        End Sub
    End Class
End Namespace
