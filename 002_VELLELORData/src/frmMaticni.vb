' A dialog edits one of three lookup tables, chosen by the Tabl value passed to the constructor,
' inside a dataset the caller supplies. The constructor binds BindingSource1, the list, the name
' box and the ID box to that table. Shown then either leaves the full list, starts a new row, or
' jumps to one ID with most navigation hidden. Name edits pass through txtNaziv_Validating, which
' sets the Duplikat flag that the save, cancel and navigator handlers read before committing.
' Saving writes only the chosen table through its table adapter and hands the row's ID to another
' form. Delete and edit rights are recomputed on each current-row change from frmPocetna
' permissions and from references in the database.
Imports System.ComponentModel
Imports System.Windows.Forms.Design
Imports System.Drawing.Drawing2D
Public Class frmMaticni

    ''' <summary>
    ''' How Shown opens the dialog: AddNew starts a new row, Edit positions on the ID given to the
    ''' constructor, and All leaves the full list and navigator in place.
    ''' </summary>
    Public Enum Kako
        AddNew
        Edit
        All
    End Enum
    ''' <summary>
    ''' Members take the implicit values 0, 1 and 2, which index the parallel arrays strIDTabl and
    ''' strTableName and the sort-column array in the constructor.
    ''' </summary>
    Public Enum Tabl
        Djelatnost
        Kategorije
        Programi
    End Enum

    Private bs As BindingSource
    ''' <summary>
    ''' Index 0 to 2 of the edited table, copied from the constructor's Tabl argument; every array
    ''' lookup and table-specific Select Case in the form keys on it.
    ''' </summary>
    Dim BrojTabl As Int32
    ''' <summary>
    ''' Key column per table, used to find rows by ID and as the list's value member; same order as
    ''' strTableName.
    ''' </summary>
    Dim strIDTabl() As String = New String(2) {"ID_Djelatnost", "IDkategorijaKontakti", "IDprogram"}
    Dim strTableName() As String = New String(2) {"tblDjelatnost", "tblKategorijaKontakti", "tblProgrami"}
    ''' <summary>
    ''' IDs supplied by the caller; JeliNoviID treats the current row as new when its ID is in this
    ''' list.
    ''' </summary>
    Dim arraList As ArrayList
    Private WithEvents statuss As StatusStrip
    ''' <summary>
    ''' ID that Edit mode positions on when the form is shown.
    ''' </summary>
    Private idd As Long
    Private koji As Int16
    Private Const CS_DROPSHADOW = &H20000
    Dim _grouppos As e_groupPos
    ''' <summary>
    ''' Set by txtNaziv_Validating when the name clashes with another row. Save_Click and
    ''' NavigatorCancel_Click stop on it, while KategorijeCancleEdit and NavigatorDelete_Click reset
    ''' it after dropping the edit.
    ''' </summary>
    Dim Duplikat As Boolean = False
    Dim tooltipovi As New ToolTipovi

    ''' <summary>
    ''' Subscribes only the form's top-level controls, since Me.Controls does not reach controls
    ''' inside containers. The constructor calls it before statuss is assigned, which works because
    ''' the handler reads statuss only when focus arrives.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip22()
        For Each cntrl As Control In Me.Controls
            AddHandler cntrl.GotFocus, AddressOf statuss_GotFocus

        Next
    End Sub
    Private Sub statuss_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statuss.GotFocus
        Dim cntrl As Control = sender
        If statuss Is Nothing Then Exit Sub
        ' The info icon is set before the type checks, so it appears even for the types that leave
        ' the text unchanged.
        statuss.Items("PorukaStripLabel").Image = My.Resources.Resources.Information
        ' A date picker falls out of the If without changing the text, so the label keeps its
        ' previous message; combo boxes and tab pages leave it unchanged the same way.
        If sender.GetType.Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim txt As Kontrole.Date1TimePickerEx = CType(sender, Kontrole.Date1TimePickerEx)
        ElseIf sender.GetType.Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim txt As Kontrole.ComboBoxExt = CType(sender, Kontrole.ComboBoxExt)
            Exit Sub
        ElseIf sender.GetType.Equals(GetType(TabPage)) Then
            Dim txt As TabPage = CType(sender, TabPage)
            Exit Sub
        Else
            ' The label mirrors the control's tooltip, so the tooltip texts set in the constructor
            ' and the OnOff methods double as status messages.
            statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(cntrl)
        End If

    End Sub
    ''' <summary>
    ''' Draws a bevel: semi-transparent white on the top and left edges, semi-transparent black on
    ''' the right and bottom, then a 1-pixel black outline over the outermost pixels.
    ''' </summary>
    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        Using svijetla As New Pen(Color.FromArgb(100, 255, 255, 255), 2), tamna As New Pen(Color.FromArgb(100, 0, 0, 0), 2), okvir As New Pen(Color.FromArgb(0, 0, 0), 1)
            e.Graphics.DrawLine(svijetla, 1, 1, Me.Width - 1, 1)
            e.Graphics.DrawLine(tamna, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
            e.Graphics.DrawLine(tamna, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
            e.Graphics.DrawLine(svijetla, 1, Me.Height - 1, 1, 1)

            e.Graphics.DrawRectangle(okvir, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using
    End Sub
    ''' <summary>
    ''' Appends a closed rounded rectangle to pa, one arc per corner, clockwise from top-left. Each
    ''' corner's diameter is 6 pixels, or 1 pixel (practically square) on the sides _grouppos marks;
    ''' None keeps all four rounded.
    ''' </summary>
    Sub DrawArc(ByVal re As Rectangle, ByVal pa As GraphicsPath)
        Dim pom As Integer = 6
        Dim pom1 As Integer = 6
        Dim pom2 As Integer = 6
        Dim pom3 As Integer = 6

        ' pom is top-left, pom2 top-right, pom3 bottom-right and pom1 bottom-left. For example,
        ' Left squares the two right corners: with re at (0,0,100,20) the top-right arc uses the
        ' 1x1 box at (99,0), while the top-left uses the 6x6 box at (0,0).
        Select Case _grouppos
            Case e_groupPos.Left
                pom2 = 1
                pom3 = 1
            Case e_groupPos.Center
                pom = 1
                pom1 = 1
                pom2 = 1
                pom3 = 1
            Case e_groupPos.Right
                pom = 1
                pom1 = 1
            Case e_groupPos.Top
                pom1 = 1
                pom3 = 1
            Case e_groupPos.Bottom
                pom = 1
                pom2 = 1
        End Select


        pa.AddArc(re.X, re.Y, pom, pom, 180, 90)
        pa.AddArc(re.Right - pom2, re.Y, pom2, pom2, 270, 90)
        pa.AddArc(re.Right - pom3, re.Bottom - pom3, pom3, pom3, 0, 90)
        pa.AddArc(re.X, re.Bottom - pom1, pom1, pom1, 90, 90)

        pa.CloseFigure()
    End Sub

    ''' <summary>
    ''' The dataset belongs to the caller, so every close drops this table's uncommitted changes
    ''' from it. The status label is cleared only when statuss is set.
    ''' </summary>
    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If Me.statuss IsNot Nothing Then Me.statuss.Items("PorukaStripLabel").Text = ""

        ' Undoes the True that addnewafterclick sets before adding a row.
        Data.VELLELOR_DatabaseDataSet.djeluj = False
        Me.VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).RejectChanges()

    End Sub
    ''' <summary>
    ''' Enter moves focus to the next control like Tab, and the key press is suppressed. A multiline
    ''' TextBox keeps Enter for new lines.
    ''' </summary>
    Private Sub Frm_KeyDown(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown


        Dim tBox As TextBox
        Dim bIsMultiline As Boolean = False

        ' This is an exact type test, so a control derived from TextBox is treated as single-line
        ' whatever its Multiline setting.
        If Me.ActiveControl.GetType() Is GetType(TextBox) Then

            tBox = CType(Me.ActiveControl, TextBox)
            bIsMultiline = tBox.Multiline

        End If

        If Not bIsMultiline Then

            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If

    End Sub

    Public Sub StatusStrip_GotFocus(sender As Object, e As EventArgs)

    End Sub

    Public Sub ToolTipoviStatusStrip()
        For Each cntrl As Control In Me.Controls
            AddHandler cntrl.GotFocus, AddressOf StatusStrip_GotFocus

        Next
    End Sub

    ''' <summary>
    ''' A duplicate name leaves the form open with nothing written. Any exception in the commit, the
    ''' adapter update or the ID conversion shows a message and rejects the table's changes, and the
    ''' form then closes either way.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorSave.Click

        Potvrdi(Me)

        If Duplikat = True Then Exit Sub
        Me.BindingSource1.EndEdit()

        Try
            BindingSource_EndEdit()
            Select Case BrojTabl

                Case CInt(Tabl.Djelatnost)

                    Dim tbl As New VELLELOR_DatabaseDataSetTableAdapters.tblDjelatnostTableAdapter()


                    ' The adapter runs only when the table has pending changes, so an unchanged
                    ' table makes no database call; the ID below is still handed on.
                    If Me.VELLELOR_DatabaseDataSet.tblDjelatnost.GetChanges Is Nothing = False Then
                        tbl.Update(Me.VELLELOR_DatabaseDataSet.tblDjelatnost)
                    End If
                    ' The current row's ID goes to the partner form; CLng on an empty txtID throws
                    ' and lands in the Catch.
                    FormPartner.NovaDjelatnost = CLng(txtID.Text)

                Case CInt(Tabl.Kategorije)

                    Dim tbl As New VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter()
                    If Me.VELLELOR_DatabaseDataSet.tblKategorijaKontakti.GetChanges Is Nothing = False Then
                        tbl.Update(Me.VELLELOR_DatabaseDataSet.tblKategorijaKontakti)
                    End If
                    frmKontakti.NovaKategorija = CLng(txtID.Text)

                Case CInt(Tabl.Programi)

                    Dim tbl As New VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter()

                    If Me.VELLELOR_DatabaseDataSet.tblProgrami.GetChanges Is Nothing = False Then
                        tbl.Update(Me.VELLELOR_DatabaseDataSet.tblProgrami)
                    End If
                    frmKontakti.NoviProgram = CLng(txtID.Text)

            End Select


        Catch ex As Exception
            MsgBox(My.Resources.Jezik.PodaciNisuSnimljeni)
            Me.VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).RejectChanges()
        End Try

        Me.Close()
    End Sub


    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ToolStripManager.Renderer is process-wide, so this renderer also applies to every other
        ' tool strip that uses the manager's render mode.
        ToolStripManager.Renderer = New MyRender
        MenuOnOff()

    End Sub

    Public ReadOnly Property BindingSourceCurrent() As DataRowView
        Get
            ' Nothing when BindingSource1 has no rows.
            Return CType(Me.BindingSource1.Current, DataRowView)
        End Get
    End Property

    ''' <summary>
    ''' Never sets e.Cancel, so focus may still leave an invalid name; the other handlers rely on
    ''' Duplikat and the error icon instead.
    ''' </summary>
    Private Sub txtNaziv_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNaziv.Validating

        ' Trim(" ") removes only spaces, not tabs or other white space.
        Dim novi As String = txtNaziv.Text.Trim(" ")


        ' An empty name shows the table's hint but leaves Duplikat as it was.
        If novi.Length < 1 Then

            Select Case BrojTabl
                Case CInt(Tabl.Djelatnost)
                    ErrorProvider.SetError(txtNaziv, (My.Resources.Jezik.TipDjelatnost))

                Case CInt(Tabl.Kategorije)
                    ErrorProvider.SetError(txtNaziv, (My.Resources.Jezik.TipKategorijaKontakti))
                Case CInt(Tabl.Programi)
                    ErrorProvider.SetError(txtNaziv, (My.Resources.Jezik.TipProgram))

            End Select

        Else
            ' Columns are read by position, with 0 taken as the ID and 1 as the name. RowState is
            ' tested first with AndAlso because reading a field of a deleted row throws. The match
            ' ignores case and excludes the row whose ID is in txtID: typing "alpha" on row 7
            ' clashes with "Alpha" on row 3, but not with row 7's own "Alpha".
            Dim temp As IEnumerable(Of Object) = From drza As DataRow In Me.VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)) _
                                                  Where drza.RowState <> DataRowState.Deleted AndAlso ((CStr(drza(1)).ToLower = novi.ToLower) _
                                                  And (drza(0) <> txtID.Text)) Select(drza(1))

            If temp.Distinct.Count > 0 Then

                Select Case BrojTabl
                    Case CInt(Tabl.Djelatnost)
                        ErrorProvider.SetError(Me.txtNaziv, My.Resources.Jezik.DjelatnostDuplikat)
                    Case CInt(Tabl.Kategorije)
                        ErrorProvider.SetError(Me.txtNaziv, My.Resources.Jezik.KategorijaDuplikat)
                    Case CInt(Tabl.Programi)
                        ErrorProvider.SetError(Me.txtNaziv, My.Resources.Jezik.ProgramDuplikat)
                End Select

                Duplikat = True
            Else
                Duplikat = False
                ' Stores the trimmed text, commits it, and offers it to autocomplete for later
                ' entries.
                txtNaziv.Text = novi
                BindingSource_EndEdit()
                txtNaziv.AutoCompleteCustomSource.Add(novi)
                ErrorProvider.SetError(Me.txtNaziv, "")
            End If
        End If
    End Sub


    Private Sub BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged

        MenuOnOff()

    End Sub

    ''' <summary>
    ''' Reads the ID before Zavrsi and finds the row by that ID afterwards, so the position stays on
    ''' the same record even if the name sort reorders the list.
    ''' </summary>
    Private Sub BindingSource_EndEdit()

        Dim ID As String = txtID.Text


        Zavrsi(Me, BindingSource1)


        BindingSource1.Position = BindingSource1.Find(strIDTabl(BrojTabl), ID)


    End Sub


    Private Sub MenuOnOff()
        ' With no ID, as in an empty table, the delete state and the name box's read-only setting
        ' stay as they were.
        If txtID.TextLength < 1 Then Exit Sub

        Select Case BrojTabl
            ' The literal cases match the Tabl values 0 to 2.
            Case 0
                DjelatnostOnOff()
            Case 1
                KategorijeOnOff()
            Case 2
                ProgramOnOff()
        End Select

        Me.NavigatorDelete.ToolTipText = tooltipovi.ToolTipBrisanje(Me.BindingSource1.Count, Me.NavigatorDelete.Enabled)

        If txtNaziv.Focused AndAlso Me.statuss IsNot Nothing Then
            Me.statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(txtNaziv)
        End If

    End Sub
    ''' <summary>
    ''' Delete is enabled only when no partner references this ID and the user either has delete
    ''' rights or is on a new row. An ID used by two partners stays undeletable for every user.
    ''' Editing the name needs edit rights or a new row.
    ''' </summary>
    Private Sub DjelatnostOnOff()
        Using dataContext As New LinqToSqlDataContext

        dataContext.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString

        ' Each call opens a new data context and counts rows in the database, so this query runs
        ' on every current-row change.
        NavigatorDelete.Enabled = Not (dataContext.tblPartners.Where(Function(p) p.ID_Djelatnost = CLng(txtID.Text)).Count >= 1 OrElse Not (frmPocetna.Brisanje Or JeliNoviID))
        End Using


        If frmPocetna.Izmjene Or JeliNoviID Then

            txtNaziv.ReadOnly = False
            Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip)
        Else
            txtNaziv.ReadOnly = True
            Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
        End If

    End Sub


    ''' <summary>
    ''' Same rule as DjelatnostOnOff, with references counted in contacts by ProgramID. The
    ''' read-only state and tooltip are touched only when that state changes.
    ''' </summary>
    Private Sub ProgramOnOff()
        Using dataContext As New LinqToSqlDataContext

        dataContext.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString

        NavigatorDelete.Enabled = Not (dataContext.tblKontaktis.Where(Function(p) p.ProgramID = CLng(txtID.Text)).Count >= 1 OrElse Not (frmPocetna.Brisanje Or JeliNoviID))
        End Using


        If frmPocetna.Izmjene Or JeliNoviID Then
            If txtNaziv.ReadOnly Then
                ' 1 And (Count < 1) evaluates to True only when the list is empty, so with rows
                ' present the box becomes editable.
                txtNaziv.ReadOnly = CBool(1 And Me.BindingSource1.Count < 1)
                Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip)
            End If
        Else
            If Not txtNaziv.ReadOnly Then
                txtNaziv.ReadOnly = True
                Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same as ProgramOnOff, with contacts counted by KategorijaID.
    ''' </summary>
    Private Sub KategorijeOnOff()
        Using dataContext As New LinqToSqlDataContext

        dataContext.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString

        NavigatorDelete.Enabled = Not (dataContext.tblKontaktis.Where(Function(p) p.KategorijaID = CLng(txtID.Text)).Count >= 1 OrElse Not (frmPocetna.Brisanje Or JeliNoviID))
        End Using


        If frmPocetna.Izmjene Or JeliNoviID Then

            If txtNaziv.ReadOnly Then
                txtNaziv.ReadOnly = CBool(1 And Me.BindingSource1.Count < 1)
                Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
            End If
        Else
            If Not txtNaziv.ReadOnly Then
                txtNaziv.ReadOnly = True
                Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Every navigator button except delete first settles the pending edit, so moving, adding or
    ''' saving starts from a committed or cancelled row.
    ''' </summary>
    Private Sub Navigator_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles Navigator.ItemClicked

        If e.ClickedItem.Name = Me.NavigatorDelete.Name Then Exit Sub
        KategorijeCancleEdit()

    End Sub

    ''' <summary>
    ''' Runs for every table, not only categories. An empty or duplicate name cancels the pending
    ''' edit and clears the flag; otherwise the edit is committed. In both cases the error icon is
    ''' cleared.
    ''' </summary>
    Private Sub KategorijeCancleEdit()

        Potvrdi(Me)

        If txtNaziv.TextLength < 1 Or Duplikat Then
            BindingSource1.CancelEdit()
            Duplikat = False

        Else
            BindingSource_EndEdit()
        End If
        Me.ErrorProvider.SetError(txtNaziv, "")

    End Sub

    ''' <summary>
    ''' Attached in Shown for the AddNew and Edit modes, so focus that reaches the locked list moves
    ''' to the name box.
    ''' </summary>
    Private Sub ListBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        txtNaziv.Focus()
    End Sub

    ''' <summary>
    ''' Offers to save when the table still has changes after the pending edit is committed; if that
    ''' commit throws, no prompt appears. A Yes that hits a duplicate leaves the form open.
    ''' Otherwise the table's changes are rejected and the form is closed.
    ''' </summary>
    Private Sub NavigatorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorCancel.Click

        Dim neocekivana_greska As Boolean = False

        Potvrdi(Me)

        Try
            BindingSource_EndEdit()

            If Me.VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).GetChanges Is Nothing = False Then
                neocekivana_greska = True
            End If
        Catch ex As Exception
            neocekivana_greska = False
        End Try

        If neocekivana_greska Then
            If MessageBox.Show(My.Resources.Jezik.Pohranjivanje, "Form Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Save_Click(Me, EventArgs.Empty)
                If Duplikat Then Exit Sub
            End If
        End If
        Me.VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).RejectChanges()
        Me.Close()

    End Sub

    Private Sub NavigatorDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorDelete.Click

        ' A new, never-committed row is dropped without a prompt.
        If Me.BindingSourceCurrent.IsNew Then
            Me.BindingSource1.CancelEdit()
            Duplikat = False
            Me.ErrorProvider.SetError(txtNaziv, "")
            Exit Sub
        End If


        If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            ' This only marks the row deleted in the dataset; the database changes when Save_Click
            ' runs the table adapter.
            Me.BindingSource1.RemoveCurrent()
        Else
        End If
    End Sub

    ''' <summary>
    ''' True when column 0 of the current row is in the caller's list. ArrayList.Contains uses
    ''' Equals, so the list must hold the same boxed type as the column: a boxed Integer 5 does not
    ''' equal a boxed Long 5.
    ''' </summary>
    Public ReadOnly Property JeliNoviID() As Boolean
        Get

            If BindingSource1.Count < 1 Then
                Return False
            Else
                Return arraList.Contains(BindingSourceCurrent.Item(0))
            End If
        End Get

    End Property

    ''' <summary>
    ''' An empty pending row is cancelled before AddNew, so a blank new row is discarded rather than
    ''' kept.
    ''' </summary>
    Sub addnewafterclick()
        If txtNaziv.Text = "" Or txtNaziv.Text = Nothing Then
            Me.BindingSource1.CancelEdit()
        End If
        Data.VELLELOR_DatabaseDataSet.djeluj = True

        Me.BindingSource1.AddNew()
        ' A new row is editable whatever frmPocetna.Izmjene says, and its tooltip drops the
        ' editing-off suffix.
        Me.txtNaziv.ReadOnly = False
        Select Case BrojTabl
            Case 0
                Me.ToolTip.SetToolTip(Me.txtNaziv, My.Resources.Jezik.DjelatnostToolTip)
            Case 1
                Me.ToolTip.SetToolTip(Me.txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
            Case 2
                Me.ToolTip.SetToolTip(Me.txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip)
        End Select

    End Sub
    Private Sub NavigatorAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorAddNew.Click

        addnewafterclick()

    End Sub

    Private Sub frmMaticni_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown


        ' koji holds the Kako given to the constructor; All changes nothing.
        Select Case koji
            Case Kako.All
            Case Kako.AddNew
                ' Hides items 1 to Count-4, keeping the first item and the last three; with 14
                ' items, items 1 to 10 are hidden.
                For i As Int32 = 1 To Me.Navigator.Items.Count - 4
                    Me.Navigator.Items(i).Visible = False

                Next
                addnewafterclick()
                ListBox.Enabled = False
                AddHandler ListBox.GotFocus, AddressOf ListBox_GotFocus
            Case Kako.Edit
                For i As Int32 = 1 To Me.Navigator.Items.Count - 4
                    Me.Navigator.Items(i).Visible = False

                Next
                BindingSource1.Position = BindingSource1.Find(strIDTabl(BrojTabl), idd)
                ListBox.Enabled = False
                AddHandler ListBox.GotFocus, AddressOf ListBox_GotFocus
        End Select


    End Sub

    Public Enum e_groupPos
        None = 0
        Left = 1
        Center = 2
        Right = 3
        Top = 4
        Bottom = 5
    End Enum
    ''' <summary>
    ''' True on NT-family Windows at version 5.1 or later, which is the condition under which
    ''' CreateParams requests a shadow.
    ''' </summary>
    Public Shared Function DropShadowSupported() As Boolean
        Dim os As OperatingSystem = Environment.OSVersion
        Dim v2600 As New Version(5, 1, 0, 0)
        Return os.Platform = PlatformID.Win32NT And os.Version.CompareTo(v2600) >= 0
    End Function

    ''' <summary>
    ''' CreateParams is read when the window handle is created, so the shadow class style applies
    ''' from the first show.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            If DropShadowSupported() Then
                cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            End If
            Return cp
        End Get
    End Property


    ''' <summary>
    ''' Order matters here. The dataset must be in place before BindingSource1 is bound, BrojTabl
    ''' must be set before the arrays are indexed, and ValueMember must come before the
    ''' SelectedValue binding. Kak and idKategorije are stored for Shown, and the list and status
    ''' strip are kept by reference.
    ''' </summary>
    Sub New(ByVal Kak As Kako, ByVal idKategorije As Long, ByVal c As DataSet, ByVal tabl As Tabl, ByRef arrlist As ArrayList, Optional ByRef status As StatusStrip = Nothing)

        InitializeComponent()
        Pripremi(Me, components)
        ToolTipoviStatusStrip22()
        statuss = status
        idd = idKategorije
        ' The form works on the caller's dataset rather than its own, so saved and rejected
        ' changes are visible to the caller.
        Me.VELLELOR_DatabaseDataSet = c
        ' BeginInit and EndInit let DataSource and DataMember take effect together; the sort comes
        ' after them, as Mono checks it against the list it has then.
        CType(BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        BindingSource1.DataSource = Me.VELLELOR_DatabaseDataSet
        Me.arraList = arrlist
        BrojTabl = tabl
        koji = Kak
        ' Name column per table, used as the sort, the list's display text, the name box binding
        ' and the autocomplete source.
        Dim strSort() As String = New String(2) {"NazivDjelatnosti", "KategorijaNaziv", "ProgramNaziv"}


        BindingSource1.DataMember = strTableName(tabl)
        CType(BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        BindingSource1.Sort = strSort(tabl)
        bs = New BindingSource(DataSource:=Me.VELLELOR_DatabaseDataSet, dataMember:=strTableName(tabl))

        Me.ListBox.DisplayMember = strSort(tabl)
        Me.ListBox.ValueMember = strIDTabl(tabl)
        ' Selecting in the list moves BindingSource1 through the bound ID. The binding comes after
        ' ValueMember: Mono cannot set a SelectedValue without one.
        Me.ListBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", BindingSource1, strIDTabl(tabl), True))

        ' These bindings keep the name and ID boxes on BindingSource1's current row;
        ' BindingSource_EndEdit, validation and saving all read the ID box.
        Me.txtNaziv.DataBindings.Add(New System.Windows.Forms.Binding("Text", BindingSource1, strSort(tabl), True))
        Me.txtID.DataBindings.Add(New System.Windows.Forms.Binding("Text", BindingSource1, strIDTabl(tabl), True))


        Dim n As IEnumerable(Of String)

        Select Case tabl

            Case CInt(Tabl.Djelatnost)
                n = From dr As Data.VELLELOR_DatabaseDataSet.tblDjelatnostRow In Me.VELLELOR_DatabaseDataSet.tblDjelatnost Select(dr.NazivDjelatnosti)


            Case CInt(Tabl.Kategorije)

                n = From dr As Data.VELLELOR_DatabaseDataSet.tblKategorijaKontaktiRow In Me.VELLELOR_DatabaseDataSet.tblKategorijaKontakti Select(dr.KategorijaNaziv)


            Case CInt(Tabl.Programi)
                n = From dr As Data.VELLELOR_DatabaseDataSet.tblProgramiRow In Me.VELLELOR_DatabaseDataSet.tblProgrami Select(dr.ProgramNaziv)
        End Select


        ' Autocomplete starts with every name already in the table.
        Me.txtNaziv.AutoCompleteCustomSource.AddRange(n.ToArray)


        ToolStripManager.Renderer = New MyRender
        Select Case BrojTabl
            Case 0
                Me.NavigatorLabel.Text = My.Resources.Jezik.Djelatnost
                Me.lblNaziv.Text = My.Resources.Jezik.Djelatnost & "*"
                Me.Text = My.Resources.Jezik.Djelatnost
                Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip)
                Me.ToolTip.SetToolTip(ListBox, My.Resources.Jezik.ToolTipDjelatnostiLista)
            Case 1
                Me.NavigatorLabel.Text = My.Resources.Jezik.Kategorija
                Me.lblNaziv.Text = My.Resources.Jezik.Kategorija & "*"
                Me.Text = My.Resources.Jezik.KategorijeKontakata
                Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
                Me.ToolTip.SetToolTip(ListBox, My.Resources.Jezik.ToolTipKategorijaLista)
            Case 2
                Me.NavigatorLabel.Text = My.Resources.Jezik.Program
                Me.lblNaziv.Text = My.Resources.Jezik.Program & "*"
                Me.Text = My.Resources.Jezik.Programi
                Me.ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip)
                Me.ToolTip.SetToolTip(ListBox, My.Resources.Jezik.ToolTipProgramLista)


        End Select
        ' The add button follows the add permission: when frmPocetna.Dodavanje is False, the
        ' button is disabled and its tooltip says why.
        Me.NavigatorAddNew.ToolTipText = IIf(frmPocetna.Dodavanje, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)
        Me.NavigatorDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        Me.NavigatorMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        Me.NavigatorMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        Me.NavigatorMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        Me.NavigatorMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        Me.NavigatorPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        Me.NavigatorCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        Me.NavigatorSave.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        Me.NavigatorCancel.ToolTipText = My.Resources.Jezik.ToolTipZatvori
        Me.ToolTip.SetToolTip(Me.txtID, My.Resources.Jezik.IDpodatka)

        Me.NavigatorAddNew.Enabled = frmPocetna.Dodavanje
        ToolTipoviStatusStrip()

        ' The error icon sits left of the name box and keeps blinking while an error text is set.
        ErrorProvider.SetIconAlignment(txtNaziv, ErrorIconAlignment.MiddleLeft)
        ErrorProvider.BlinkStyle = ErrorBlinkStyle.AlwaysBlink
    End Sub

End Class
