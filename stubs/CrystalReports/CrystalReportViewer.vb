' Stand-in for Crystal Reports' viewer (CrystalDecisions.Windows.Forms: CrystalReportViewer,
' PageView and their event arguments), which can't be had here. It renders no report layout: each
' page shows the report's texts, a page of its rows in a grid, and the rows of its subreports.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace Windows.Forms

    ''' <summary>Arguments of Navigate, raised when ShowNthPage moves to another page.</summary>
    Public Class NavigateEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Arguments of DrillDownSubreport (the stand-in has no drill-down, so never raised).</summary>
    Public Class DrillSubreportEventArgs
        Inherits EventArgs
        Public Property Handled As Boolean
    End Class

    ''' <summary>Shows one page of a report, top down: its texts, a page of its rows, its subreports.</summary>
    Public Class PageView
        Inherits Panel

        Private ReadOnly _grid As DataGridView = NewGrid()
        Private _report As ReportDocument
        Private _rows As List(Of DataRow)
        Private _page As Integer

        Public Sub New()
            AutoScroll = True
        End Sub

        Private Shared Function NewGrid() As DataGridView
            Return New DataGridView With {.Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top, .ReadOnly = True,
                .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .ScrollBars = ScrollBars.Horizontal,
                .BackgroundColor = SystemColors.Window, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells}
        End Function

        Private Shared Function NewText(ByVal lines As IEnumerable(Of String)) As Label
            Return New Label With {.AutoSize = True, .Text = String.Join(Environment.NewLine, lines)}
        End Function

        Friend ReadOnly Property CurrentPage As Integer
            Get
                Return _page
            End Get
        End Property

        ''' <summary>The number of pages the report's rows fill (at least 1); 0 with no report.</summary>
        Public Function GetLastPageNumber() As Integer
            If _report Is Nothing Then Return 0
            Return Math.Max(1, CInt(Math.Ceiling(_rows.Count / _report.RowsPerPage)))
        End Function

        ''' <summary>Reads the report's rows again and shows its first page.</summary>
        Friend Sub LoadReport(ByVal report As ReportDocument)
            _report = report
            _rows = If(report Is Nothing, New List(Of DataRow), report.Rows())
            _page = 0
            ShowPage(1)
        End Sub

        Friend Sub ShowPage(ByVal page As Integer)
            If _report Is Nothing Then Return
            _page = Math.Min(Math.Max(1, page), GetLastPageNumber())
            Dim pageRows As List(Of DataRow) = _rows.Skip((_page - 1) * _report.RowsPerPage).Take(_report.RowsPerPage).ToList()
            SuspendLayout()
            For Each c As Control In Controls.Cast(Of Control)().ToList()
                Controls.Remove(c)
                If c IsNot _grid Then c.Dispose()
            Next
            ' Crystal's viewer leaves a margin above the page; a toolbar docked over the viewer covers it.
            Dim y As Integer = 30
            Place(NewText(_report.Texts(_page)), y)
            Fill(_grid, _report, pageRows)
            Place(_grid, y)
            For Each subreport As ReportDocument In _report.Subreports
                Dim grid As DataGridView = NewGrid()
                Place(NewText(subreport.Texts(_page)), y)
                Fill(grid, subreport, subreport.Rows(pageRows))
                Place(grid, y)
            Next
            ResumeLayout()
        End Sub

        ''' <summary>Puts the control below the ones placed before it, as wide as the page.</summary>
        Private Sub Place(ByVal c As Control, ByRef y As Integer)
            Controls.Add(c)
            c.Location = New Point(AutoScrollPosition.X + 2, AutoScrollPosition.Y + y)
            If TypeOf c Is DataGridView Then c.Width = ClientSize.Width - 4
            If c.Visible Then y += c.Height + 6
        End Sub

        Private Sub Fill(ByVal grid As DataGridView, ByVal report As ReportDocument, ByVal rows As List(Of DataRow))
            grid.DefaultCellStyle.Font = Font
            grid.ColumnHeadersDefaultCellStyle.Font = Font
            grid.RowTemplate.Height = Font.Height + 6
            grid.Rows.Clear()
            grid.Columns.Clear()
            Dim cols = report.Columns()
            For Each c In cols
                grid.Columns.Add(c.Key, c.Value)
            Next
            grid.ColumnHeadersHeight = Font.Height + 8
            grid.Visible = cols.Count > 0
            If cols.Count = 0 Then Return
            For Each r As DataRow In rows
                grid.Rows.Add(cols.Select(Function(c) r(c.Key)).ToArray())
            Next
            grid.Height = grid.ColumnHeadersHeight + grid.Rows.Cast(Of DataGridViewRow)().Sum(Function(r) r.Height) + SystemInformation.HorizontalScrollBarHeight + 2
        End Sub

        ''' <summary>Goes to the next row, from the selected one on, that holds the text; False if none.</summary>
        Friend Function Find(ByVal text As String) As Boolean
            If _report Is Nothing OrElse String.IsNullOrEmpty(text) Then Return False
            Dim cols = _report.Columns()
            Dim start As Integer = (_page - 1) * _report.RowsPerPage
            If _grid.CurrentRow IsNot Nothing Then start += _grid.CurrentRow.Index + 1
            For i As Integer = start To _rows.Count - 1
                Dim r As DataRow = _rows(i)
                If cols.Any(Function(c) Convert.ToString(r(c.Key)).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0) Then
                    ShowPage(i \ _report.RowsPerPage + 1)
                    _grid.CurrentCell = _grid.Rows(i Mod _report.RowsPerPage).Cells(0)
                    Return True
                End If
            Next
            Return False
        End Function
    End Class

    ''' <summary>Shows a ReportDocument page by page, and exports or prints it.</summary>
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _view As New PageView With {.Dock = DockStyle.Fill}
        Private _source As Object
        Private ReadOnly _baseFont As Font

        Public Event Navigate(ByVal source As Object, ByVal e As NavigateEventArgs)
        Public Event DrillDownSubreport(ByVal source As Object, ByVal e As DrillSubreportEventArgs)

        Public Sub New()
            Controls.Add(_view)
            _baseFont = _view.Font
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property DisplayToolbar As Boolean
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        ''' <summary>The ReportDocument shown; setting it shows its first page.</summary>
        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                _view.LoadReport(TryCast(value, ReportDocument))
            End Set
        End Property

        Public Sub RefreshReport()
            _view.LoadReport(TryCast(_source, ReportDocument))
        End Sub

        Public Function GetCurrentPageNumber() As Integer
            Return _view.CurrentPage
        End Function

        Public Sub ShowNthPage(ByVal pageNumber As Integer)
            Dim current As Integer = _view.CurrentPage
            _view.ShowPage(pageNumber)
            If _view.CurrentPage <> current Then RaiseEvent Navigate(Me, New NavigateEventArgs())
        End Sub

        Public Sub ShowFirstPage()
            ShowNthPage(1)
        End Sub

        Public Sub ShowPreviousPage()
            ShowNthPage(_view.CurrentPage - 1)
        End Sub

        Public Sub ShowNextPage()
            ShowNthPage(_view.CurrentPage + 1)
        End Sub

        Public Sub ShowLastPage()
            ShowNthPage(_view.GetLastPageNumber())
        End Sub

        Public Function SearchForText(ByVal text As String) As Boolean
            Return _view.Find(text)
        End Function

        ''' <summary>Zoom in percent; 1 (page width) and 2 (whole page) show the normal size.</summary>
        Public Sub Zoom(ByVal zoomLevel As Integer)
            Dim factor As Single = If(zoomLevel <= 2, 1.0F, zoomLevel / 100.0F)
            _view.Font = New Font(_baseFont.FontFamily, _baseFont.Size * factor)
            _view.ShowPage(_view.CurrentPage)
        End Sub

        ''' <summary>Asks for a file and writes the report to it (CSV or text, by the chosen type).</summary>
        Public Sub ExportReport()
            Dim report As ReportDocument = TryCast(_source, ReportDocument)
            If report Is Nothing Then Return
            Using dialog As New SaveFileDialog With {.Filter = "CSV (*.csv)|*.csv|Text (*.txt)|*.txt", .FileName = If(report.Name, report.GetType().Name)}
                If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
                report.Export(New ExportOptions With {.DiskFileName = dialog.FileName,
                    .ExportFormatType = If(dialog.FilterIndex = 1, ExportFormatType.CharacterSeparatedValues, ExportFormatType.Text)})
            End Using
        End Sub

        Public Sub PrintReport()
            Dim report As ReportDocument = TryCast(_source, ReportDocument)
            If report IsNot Nothing Then report.PrintToPrinter(1, False, 0, 0)
        End Sub
    End Class
End Namespace
