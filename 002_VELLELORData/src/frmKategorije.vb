' A dialog for adding, editing and deleting rows in one of three lookup tables (activities,
' contact categories, programs), picked by an index into two parallel arrays of ID column and
' table names. The constructor binds the form to a dataset supplied by the caller and stores the
' mode, the starting ID and a list of IDs that count as new. Shown then either starts a new row or
' moves to that ID. Validating sets the Duplikat flag, which Save, Cancel and the navigator
' handlers read before they commit, cancel or close. MenuOnOff runs on load and on each change of
' the current row, and turns delete and editing on or off from permissions and from whether other
' database rows still reference the ID.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel


Partial Public Class frmKategorije


    Dim bs As BindingSource
    ''' <summary>
    ''' Parallel to strTableName and indexed by BrojTabl, so entry 0, 1 or 2 must match the Tabl
    ''' enum order.
    ''' </summary>
    Dim strIDTabl() As String = {"ID_Djelatnost", "IDkategorijaKontakti", "IDprogram"}
    Dim strTableName() As String = {"tblDjelatnost", "tblKategorijaKontakti", "tblProgrami"}
    Dim BrojTabl As Integer
    ''' <summary>
    ''' IDs that count as new for JeliNoviID, which unlocks editing and deleting without the global
    ''' permission flags.
    ''' </summary>
    Dim arraList As ArrayList
    ''' <summary>
    ''' Set by txtNaziv_Validating; Save, Cancel and Delete read it after Validate to decide whether
    ''' to commit, cancel or stay open.
    ''' </summary>
    Dim Duplikat As Boolean = False
    ''' <summary>
    ''' ID of the row to move to when the form opens in Edit mode.
    ''' </summary>
    Dim idd As Long
    Dim koji As Short
    Dim tooltipovi As New ToolTipovi

    ''' <summary>
    ''' Mode passed to the constructor and acted on in frmMaticni_Shown; All leaves the full
    ''' navigator and the list working.
    ''' </summary>
    Enum Kako
        AddNew
        Edit
        All
    End Enum

    ''' <summary>
    ''' Values 0–2 index strIDTabl and strTableName through BrojTabl.
    ''' </summary>
    Enum Tabl
        Djelatnost
        Kategorije
        Programi
    End Enum

    ''' <summary>
    ''' Hooks only the form's direct child controls, so controls nested in containers never update
    ''' the status strip.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip22()
        Dim Ctrl As Control
        For Each Ctrl In Controls
            AddHandler Ctrl.GotFocus, AddressOf statuss_GotFocus
        Next
    End Sub

    Private WithEvents statuss As StatusStrip

    ''' <summary>
    ''' Date pickers, combo boxes and tab pages only get the information icon; every other control
    ''' also copies its tooltip into the status label.
    ''' </summary>
    Private Sub statuss_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statuss.GotFocus
        Dim vlk As Control = CType(sender, Control)

        statuss.Items("PorukaStripLabel").Image = My.Resources.Information

        If sender.GetType.Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim datum As Kontrole.Date1TimePickerEx = CType(sender, Kontrole.Date1TimePickerEx)
        ElseIf sender.GetType.Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim cb As Kontrole.ComboBoxExt = CType(sender, Kontrole.ComboBoxExt)
        ElseIf sender.GetType.Equals(GetType(TabPage)) Then
            Dim cb As TabPage = CType(sender, TabPage)
        Else
            statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(vlk)
        End If

    End Sub

    Public Sub New(ByVal Kak As Kako, ByVal idKategorije As Long, ByRef c As VELLELOR_DatabaseDataSet, ByVal tabl As Tabl, _
                   ByRef arrlist As ArrayList, Optional ByRef status As StatusStrip = Nothing)

        InitializeComponent()
        ' Runs before statuss is assigned below; the handlers only read statuss later, when a
        ' control gains focus.
        ToolTipoviStatusStrip22()

        statuss = status
        idd = idKategorije

        ' The caller's dataset replaces the designer one, so every edit made here lands in the
        ' caller's tables.
        Me.VELLELOR_DatabaseDataSet = c
        bindingSource1.DataSource = VELLELOR_DatabaseDataSet
        arraList = arrlist
        BrojTabl = tabl
        koji = Kak

        Dim DataList() As String = {"NazivDjelatnosti", _
                                    "KategorijaNaziv", _
                                    "ProgramNaziv"}

        ' Autocomplete is seeded from category names whichever table is being edited.
        Dim list = From x In VELLELOR_DatabaseDataSet.tblKategorijaKontakti Select x.KategorijaNaziv
        txtNaziv.AutoCompleteCustomSource.AddRange(list.ToArray)

        System.Windows.Forms.ToolStripManager.Renderer = New MyRender()
        NavigatorLabel.Text = My.Resources.Jezik.Kategorija
        lblNaziv.Text = My.Resources.Jezik.Kategorija & "*"
        Me.Text = My.Resources.Jezik.KategorijeKontakata

        ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
        ToolTip.SetToolTip(ListBox, My.Resources.Jezik.ToolTipKategorijaLista)
        NavigatorAddNew.ToolTipText = IIf(frmPocetna.Dodavanje, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)
        NavigatorDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        NavigatorMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        NavigatorMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        NavigatorMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        NavigatorMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        NavigatorPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        NavigatorCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        NavigatorSave.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        NavigatorCancel.ToolTipText = My.Resources.Jezik.ToolTipZatvori

        ToolTip.SetToolTip(txtID, My.Resources.Jezik.IDpodatka)
        ' Add stays disabled without the global add permission, and the tooltip above says which
        ' case applies.
        NavigatorAddNew.Enabled = frmPocetna.Dodavanje

        Me.ToolTipoviStatusStrip()
        Me.ErrorProvider.SetIconAlignment(txtNaziv, ErrorIconAlignment.MiddleLeft)
        Me.ErrorProvider.BlinkStyle = ErrorBlinkStyle.AlwaysBlink
    End Sub

    Public Shared Function DropShadowSupported() As Boolean
        Dim Ver As OperatingSystem = Environment.OSVersion
        ' True on NT-family Windows from version 5.1 upward, the versions that accept the
        ' drop-shadow class style.
        Return Ver.Platform = PlatformID.Win32NT And Ver.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0
    End Function

    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Adds the Win32 CS_DROPSHADOW class style, so the window gets a system drop shadow
            ' when the OS supports it.
            Dim params As CreateParams = MyBase.CreateParams
            If DropShadowSupported() Then
                params.ClassStyle = params.ClassStyle Or CS_DROPSHADOW
            End If
            Return params
        End Get
    End Property

    Const CS_DROPSHADOW = &H20000

    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Light and dark pens use alpha 100 to draw a soft bevel inside the solid one-pixel black
        ' outline.
        Using light As New Pen(Color.FromArgb(100, 255, 255, 255), 2), dark As New Pen(Color.FromArgb(100, 0, 0, 0), 2), black As New Pen(Color.FromArgb(0, 0, 0), 1)
            e.Graphics.DrawLine(light, 1, 1, Me.Width - 1, 1)               ' gornji svijetli lijevo-desno
            e.Graphics.DrawLine(dark, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1) ' desni tamni gore-dole
            e.Graphics.DrawLine(dark, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1) ' donji tamni desno-lijevo
            e.Graphics.DrawLine(light, 1, Me.Height - 1, 1, 1)               ' lijevi svijetli gore-dole
            e.Graphics.DrawRectangle(black, 0, 0, Me.Width - 1, Me.Height - 1)          ' crni
        End Using
    End Sub

    Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum


    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As GraphicsPath)
        Dim TopLeft As Integer = 6
        Dim BottomLeft As Integer = 6
        Dim BottomRight As Integer = 6
        Dim TopRight As Integer = 6
        ' Each value is the arc diameter; 6 rounds a corner and 1 leaves it almost square, and the
        ' default None keeps all four at 6.
        Select Case _grouppos
            Case e_groupPos.Left
                BottomRight = 1
                TopRight = 1
            Case e_groupPos.Center
                TopLeft = 1
                BottomLeft = 1
                BottomRight = 1
                TopRight = 1
            Case e_groupPos.Right
                TopLeft = 1
                BottomLeft = 1
            Case e_groupPos.Top
                BottomLeft = 1
                TopRight = 1
            Case e_groupPos.Bottom
                TopLeft = 1
                BottomRight = 1
        End Select

        ' The variable named BottomRight sizes the top-right arc and TopRight the bottom-right
        ' one, so Top squares both bottom corners and Bottom both top corners.
        pa.AddArc(re.X, re.Y, TopLeft, TopLeft, 180, 90)                              ' Gornje Lijevo   : 180-270
        pa.AddArc(re.Right - BottomRight, re.Y, BottomRight, BottomRight, 270, 90)    ' Gornje Desno    : 270-360
        pa.AddArc(re.Right - TopRight, re.Bottom - TopRight, TopRight, TopRight, 0, 90)                                 ' Donji Desno     : 0-90
        pa.AddArc(re.X, re.Bottom - BottomLeft, BottomLeft, BottomLeft, 90, 90)                        ' Donji Lijevi    : 90-180
        pa.CloseFigure()


    End Sub

    Private _grouppos As e_groupPos


    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.statuss.Items("PorukaStripLabel").Text = ""
        ' Clears the flag that addnewafterclick sets before adding a row.
        VELLELOR_DatabaseDataSet.djeluj = False
    End Sub

    Private Sub Frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim multi As Boolean = False
        ' Matches the exact TextBox type only, so a subclassed multiline box still has Enter moved
        ' to the next control.
        If Me.ActiveControl.GetType Is GetType(TextBox) Then
            Dim a As TextBox = CType(Me.ActiveControl, TextBox)
            multi = a.Multiline
        End If

        If Not multi Then
            If e.KeyCode = Keys.Enter Then
                ' Suppressing the key press stops Enter from reaching the control, so it only
                ' moves focus forward in tab order.
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

    Public Sub StatusStrip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' StatusStrip_GotFocus has an empty body, so for status text these hooks add nothing beyond
    ''' statuss_GotFocus.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip()
        Dim Ctrl As Control
        For Each Ctrl In Controls
            AddHandler Ctrl.GotFocus, AddressOf StatusStrip_GotFocus
        Next Ctrl
    End Sub


    Private Sub Save_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles NavigatorSave.Click

        ' Validate fires txtNaziv_Validating, which sets Duplikat; a duplicate name stops here and
        ' the form stays open.
        Me.Validate()
        If Duplikat Then Exit Sub
        bindingSource1.EndEdit()

        Try
            BindingSource_EndEdit()
            ' GetChanges returns Nothing when nothing is pending, so the database is only updated
            ' when there is something to write.
            If VELLELOR_DatabaseDataSet.tblKategorijaKontakti.GetChanges() IsNot Nothing Then
                TblKategorijaKontaktiTableAdapter.Update(Me.VELLELOR_DatabaseDataSet.tblKategorijaKontakti)
            End If
            ' An empty or non-numeric ID makes CLng throw inside the Try, which shows the message
            ' and rejects the table's changes.
            frmKontakti.NovaKategorija = CLng(txtID.Text)

        Catch ex As Exception
            MsgBox(My.Resources.Jezik.PodaciNisuSnimljeni)
            VELLELOR_DatabaseDataSet.tblKategorijaKontakti.RejectChanges()
        End Try

        ' Runs after both success and failure, so a failed save still closes the form once its
        ' changes have been rejected.
        Me.Close()

    End Sub

    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        System.Windows.Forms.ToolStripManager.Renderer = New MyRender()
        MenuOnOff()

    End Sub

    Public ReadOnly Property BindingSourceCurrent As DataRowView
        Get
            ' Nothing when the list is empty, which JeliNoviID guards against before reading a
            ' column.
            Return BindingSource1.Current
        End Get
    End Property

    Private Sub txtNaziv_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtNaziv.Validating

        ' Only spaces are trimmed; the trimmed text is what gets compared and written back.
        Dim flt As String = txtNaziv.Text.Trim(" ")
        If flt.Length < 1 Then
            Select Case BrojTabl
                Case 0
                    ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.TipDjelatnost)
                    Exit Sub
                Case 1
                    ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.TipKategorijaKontakti)
                    Exit Sub
                Case 2
                    ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.TipProgram)
                    Exit Sub
            End Select
        End If

        ' Compares column 1 case-insensitively, skips deleted rows and excludes the row whose
        ' column 0 matches the current ID. For example, typing " partner " on row 5 matches an
        ' existing "Partner" on row 3 and marks a duplicate.
        Dim qickSearch = From d In VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).AsEnumerable _
                         Where d.RowState <> DataRowState.Deleted AndAlso d.Item(1).ToLower = flt.ToLower And _
                         d.Item(0) <> txtID.Text _
                         Select d.Item(1)

        ' An empty name already returned above without changing Duplikat, so the flag keeps its
        ' last value in that case.
        If qickSearch.Distinct.Count > 0 Then
            Select Case BrojTabl
                Case 0 : ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.DjelatnostDuplikat)
                Case 1 : ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.KategorijaDuplikat)
                Case 2 : ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.ProgramDuplikat)
            End Select
            Duplikat = True
            Exit Sub
        Else
            Duplikat = False
            txtNaziv.Text = flt
            ' Writes the trimmed value back and commits it before the name is added to
            ' autocomplete.
            BindingSource_EndEdit()
            txtNaziv.AutoCompleteCustomSource.Add(flt)
            ErrorProvider.SetError(txtNaziv, "")
        End If
    End Sub

    Private Sub BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles BindingSource1.CurrentChanged

        MenuOnOff()

    End Sub

    Private Sub BindingSource_EndEdit()
        ' The ID is read before EndEdit so Find can put the position back on the same row after
        ' the commit.
        Dim b As String = txtID.Text
        BindingSource1.EndEdit()
        BindingSource1.Position = BindingSource1.Find("IDkategorijaKontakti", b)
    End Sub

    Private Sub MenuOnOff()
        ' With no current row the ID box is empty; leaving here stops CLng in the OnOff methods
        ' from seeing an empty string.
        If txtID.TextLength < 1 Then
            Exit Sub
        End If
        Select Case BrojTabl
            Case 0 : DjelatnostOnOff()
            Case 1 : KategorijeOnOff()
            Case 2 : ProgramOnOff()
        End Select

        NavigatorDelete.ToolTipText = tooltipovi.ToolTipBrisanje(bindingSource1.Count, (NavigatorDelete.Enabled))

        If txtNaziv.Focused Then
            statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(txtNaziv)
        End If

    End Sub

    Private Sub DjelatnostOnOff()

        ' A new LINQ to SQL context is built on each call, so the reference check reads the
        ' database and ignores unsaved dataset rows.
        Dim db As New LinqToSqlDataContext
        db.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString
        ' Delete is allowed only when no partner references this ID and the user has delete
        ' permission or the row is one of the new IDs.
        Me.NavigatorDelete.Enabled = (From p In db.tblPartners Where p.ID_Djelatnost = CLng(Me.txtID.Text)).Count < 1 AndAlso _
                                     (frmPocetna.Brisanje Or JeliNoviID)

        If frmPocetna.Izmjene Or JeliNoviID Then
            Me.txtNaziv.ReadOnly = False
            ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip)
        Else
            Me.txtNaziv.ReadOnly = True
            ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
        End If
    End Sub

    Private Sub ProgramOnOff()

        Dim db As New LinqToSqlDataContext
        db.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString
        ' Here the reference check counts contacts whose ProgramID is this ID.
        NavigatorDelete.Enabled = (From p In db.tblKontaktis Where p.ProgramID = CLng(txtID.Text)).Count < 1 AndAlso _
                                  (frmPocetna.Brisanje Or JeliNoviID)

        If frmPocetna.Izmjene Or JeliNoviID Then
            ' ReadOnly and the tooltip change only when the state flips, so repeated calls leave
            ' the tooltip alone.
            If txtNaziv.ReadOnly Then
                Me.txtNaziv.ReadOnly = False And CBool(IIf(bindingSource1.Count < 1, True, False))
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip)
            End If
        Else
            If Me.txtNaziv.ReadOnly = False Then
                Me.txtNaziv.ReadOnly = True
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            End If
        End If
    End Sub

    Private Sub KategorijeOnOff()

        Dim db As New LinqToSqlDataContext
        db.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString
        ' Here the reference check counts contacts whose KategorijaID is this ID.
        Me.NavigatorDelete.Enabled = (From p In db.tblKontaktis Where p.KategorijaID = CLng(txtID.Text)).Count < 1 AndAlso _
                                     (frmPocetna.Brisanje Or JeliNoviID)

        If frmPocetna.Izmjene Or JeliNoviID Then
            If Me.txtNaziv.ReadOnly Then
                Me.txtNaziv.ReadOnly = False And CBool(IIf(bindingSource1.Count < 1, True, False))
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
            End If
        Else
            If Me.txtNaziv.ReadOnly = False Then
                Me.txtNaziv.ReadOnly = True
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            End If
        End If
    End Sub

    Private Sub Navigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) _
        Handles Navigator.ItemClicked
        ' Delete is left out so that removing a row isn't preceded by a validate-and-commit pass.
        If e.ClickedItem.Name = NavigatorDelete.Name Then Exit Sub

        KategorijeCancleEdit()
    End Sub

    Private Sub KategorijeCancleEdit()
        Me.Validate()
        ' A blank or duplicate name throws away the pending edit, including a half-added row,
        ' instead of committing it.
        If txtNaziv.TextLength < 1 Or Duplikat Then
            Me.bindingSource1.CancelEdit()
            Duplikat = False
        Else
            BindingSource_EndEdit()
        End If

        ErrorProvider.SetError(txtNaziv, "")
    End Sub

    ''' <summary>
    ''' Attached only in AddNew and Edit modes, where the list's selection is off, so focus goes
    ''' back to the name box.
    ''' </summary>
    Private Sub ListBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        txtNaziv.Focus()
    End Sub

    Private Sub NavigatorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorCancel.Click
        Dim Posn As Boolean = False
        Me.Validate()
        Try
            BindingSource_EndEdit()
            ' Pending changes in the chosen table decide whether to ask about saving; any
            ' exception is treated as nothing to save.
            If VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).GetChanges() IsNot Nothing Then
                Posn = True
            End If
        Catch ex As Exception
            Posn = False
        End Try

        If Posn Then
            If MessageBox.Show(My.Resources.Jezik.Pohranjivanje, "Form Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                Call Save_Click(Me, EventArgs.Empty)
                ' Save_Click closes the form itself on success; a duplicate name keeps the dialog
                ' open.
                If Duplikat Then Exit Sub
            End If
        End If
        ' Whatever was not saved is discarded before closing, so the caller's dataset doesn't keep
        ' abandoned edits.
        Me.VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).RejectChanges()
        Close()
    End Sub

    Private Sub NavigatorDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorDelete.Click
        ' An unsaved new row is dropped with CancelEdit without asking; an existing row needs
        ' confirmation.
        If BindingSourceCurrent.IsNew Then
            BindingSource1.CancelEdit()
            Duplikat = False
            ErrorProvider.SetError(txtNaziv, "")
        Else
            If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                ' Marks the row deleted in the dataset; the database changes only when a later
                ' save runs the update.
                BindingSource1.RemoveCurrent()
            Else
                Exit Sub
            End If
        End If
    End Sub

    Public ReadOnly Property JeliNoviID() As Boolean
        Get
            If BindingSource1.Count < 1 Then Return False
            ' Compares the current row's first column with the IDs in arraList.
            Return arraList.Contains(BindingSourceCurrent(0))
        End Get
    End Property

    Sub addnewafterclick()
        ' An empty name cancels the pending edit first, so a blank new row isn't left behind when
        ' another is added.
        If txtNaziv.Text = "" Or txtNaziv.Text = Nothing Then bindingSource1.CancelEdit()
        VELLELOR_DatabaseDataSet.djeluj = True
        BindingSource1.AddNew()

        txtNaziv.ReadOnly = False
        Select Case BrojTabl
            Case 0 : ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip)
            Case 1 : ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
            Case 2 : ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip)
        End Select
    End Sub

    Private Sub NavigatorAddNew_Click(ByVal sender As Object, ByVal e As EventArgs) _
        Handles NavigatorAddNew.Click

        Call addnewafterclick()

    End Sub

    Private Sub frmMaticni_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Select Case koji
            Case Kako.AddNew
                ' Hides items 1 to Count−4 and keeps the first item and the last three; with 12
                ' items, 1–8 are hidden and 0, 9, 10 and 11 stay.
                For nouvo As Integer = 1 To Navigator.Items.Count - 4
                    Navigator.Items(nouvo).Visible = False
                Next
                Call addnewafterclick()

                ListBox.SelectionMode = SelectionMode.None
                AddHandler ListBox.GotFocus, AddressOf ListBox_GotFocus

            Case Kako.Edit

                For nouvo As Integer = 1 To Navigator.Items.Count - 4
                    Navigator.Items(nouvo).Visible = False
                Next
                ' Uses the ID column for the chosen table to move to the requested row.
                Me.BindingSource1.Position = BindingSource1.Find(Me.strIDTabl(BrojTabl), idd)

                ListBox.SelectionMode = SelectionMode.None
                AddHandler ListBox.GotFocus, AddressOf ListBox_GotFocus

            Case Kako.All
        End Select
    End Sub

End Class
