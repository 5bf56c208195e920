' Hosts a popup editor for one of three small lookup tables held in a shared typed DataSet, chosen
' by the Tabl value passed to the constructor, which indexes parallel arrays of ID column, table
' and name column names. The constructor binds a list box and two text boxes to a BindingSource
' over that table. In AddNew or Edit mode it hides all but the last two navigator items and either
' appends a row or moves to the given ID. Validating the name sets the Duplikat flag, which
' Save_Click and the cancel-edit path read before committing, and Save_Click writes the table
' through its table adapter and hands the current ID to another form's shared field. IDs of rows
' added here go into the caller's ArrayList, and JeliNoviID uses them to let such rows be edited
' or deleted even when the global permission flags say no.
Imports System.ComponentModel
Imports Popup

Public Class Maticni
    Implements IPopupUserControl

    Public Enum Kako
        AddNew
        Edit
        All
    End Enum
    ''' <summary>
    ''' The numeric value of each member is used directly as an index into strIDTabl, strTableName
    ''' and the constructor's name-column array, so Djelatnost = 0 maps to ID_Djelatnost,
    ''' tblDjelatnost and NazivDjelatnosti; the order here and in those arrays must stay in step.
    ''' </summary>
    Public Enum Tabl
        Djelatnost
        Kategorije
        Programi
    End Enum

    Private BrojTabl As Integer
    Private strIDTabl() As String = New String() {"ID_Djelatnost", "IDkategorijaKontakti", "IDprogram"}
    Private strTableName() As String = New String() {"tblDjelatnost", "tblKategorijaKontakti", "tblProgrami"}
    Private arraList As ArrayList
    Private idd As Long
    Private koji As Int16
    ''' <summary>
    ''' Set by txtNaziv_Validating when the name is blank or already used; Save_Click refuses to
    ''' save while it is True, and KategorijeCancleEdit cancels the edit instead of committing.
    ''' </summary>
    Private Duplikat As Boolean = False
    Private tooltipovi As New ToolTipovi
    ''' <summary>
    ''' Always True, so the popup host may close this control without any veto from it.
    ''' </summary>
    Public Function AcceptPopupClosing() As Boolean _
     Implements IPopupUserControl.AcceptPopupClosing
        Return True
    End Function
    ''' <summary>
    ''' arrlist is the caller's list, so every ID appended here during AddNew or NavigatorAddNew
    ''' stays visible to the caller; idKategorije is only used in Edit mode to find the row to show.
    ''' </summary>
    Public Sub New(ByVal Kak As Kako,
                   ByVal idKategorije As Long,
                   ByVal c As DataSet,
                   ByVal tabl As Tabl,
                   ByRef arrlist As ArrayList)

        InitializeComponent()
        idd = idKategorije
        Me.VELLELOR_DatabaseDataSet = c
        arraList = arrlist
        BrojTabl = tabl
        koji = Kak

        Dim strGridTxt() As String = New String() {"NazivDjelatnosti", "KategorijaNaziv", "ProgramNaziv"}

        BindingSource.DataSource = VELLELOR_DatabaseDataSet
        ' Binding to the table named by the enum index and sorting by its name column means rows
        ' reorder whenever a name changes, which is why BindingSource_EndEdit re-finds the row by
        ' ID.
        BindingSource.DataMember = strTableName(tabl)
        BindingSource.Sort = strGridTxt(tabl)

        ListBox.DataBindings.Add(New Binding("SelectedValue", BindingSource, strIDTabl(tabl), True))
        ListBox.DisplayMember = strGridTxt(tabl)
        ListBox.ValueMember = strIDTabl(tabl)
        txtNaziv.DataBindings.Add(New Binding("Text", BindingSource, strGridTxt(tabl), True))
        txtID.DataBindings.Add(New Binding("Text", BindingSource, strIDTabl(tabl), True))

        Dim Autcomp As IEnumerable(Of String)
        Select Case tabl
            Case Tabl.Djelatnost
                Autcomp = From dr As VELLELOR_DatabaseDataSet.tblDjelatnostRow In VELLELOR_DatabaseDataSet.tblDjelatnost
                          Select dr.NazivDjelatnosti
            Case Tabl.Kategorije
                Autcomp = From dr As VELLELOR_DatabaseDataSet.tblKategorijaKontaktiRow In VELLELOR_DatabaseDataSet.tblKategorijaKontakti
                          Select dr.KategorijaNaziv
            Case Tabl.Programi
                Autcomp = From dr As VELLELOR_DatabaseDataSet.tblProgramiRow In VELLELOR_DatabaseDataSet.tblProgrami
                          Select dr.ProgramNaziv
        End Select

        ' Autocomplete is seeded once with every existing name of the chosen table; names accepted
        ' later are appended in txtNaziv_Validating.
        txtNaziv.AutoCompleteCustomSource.AddRange(Autcomp.ToArray)

        Dim drza As IEnumerable(Of String) = From dr As VELLELOR_DatabaseDataSet.tblDrzavaRow In VELLELOR_DatabaseDataSet.tblDrzava
                                             Select dr.DrzavaSkraceno


        ' Title, label and tooltips follow the same 0/1/2 index as the Tabl enum.
        Select Case BrojTabl
            Case 0
                NavigatorLabel.Text = My.Resources.Jezik.Djelatnost
                lblNaziv.Text = My.Resources.Jezik.Djelatnost & "*"
                Me.Text = My.Resources.Jezik.Djelatnost
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip)
                ToolTip.SetToolTip(ListBox, My.Resources.Jezik.ToolTipDjelatnostiLista)
            Case 1
                NavigatorLabel.Text = My.Resources.Jezik.Kategorija
                lblNaziv.Text = My.Resources.Jezik.Kategorija & "*"
                Me.Text = My.Resources.Jezik.KategorijeKontakata
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
                ToolTip.SetToolTip(ListBox, My.Resources.Jezik.ToolTipKategorijaLista)
            Case 2
                NavigatorLabel.Text = My.Resources.Jezik.Program
                lblNaziv.Text = My.Resources.Jezik.Program & "*"
                Me.Text = My.Resources.Jezik.Programi
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip)
                ToolTip.SetToolTip(ListBox, My.Resources.Jezik.ToolTipProgramLista)
        End Select

        NavigatorAddNew.ToolTipText = IIf(frmPocetna.Dodavanje, My.Resources.Jezik.ToolTipDodaj, My.Resources.Jezik.ToolTipDozvolaDodavanjeOFF)
        NavigatorDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        NavigatorMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        NavigatorMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        NavigatorMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        NavigatorMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        NavigatorPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        NavigatorCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        NavigatorSave.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        NavigatorCancel.ToolTipText = My.Resources.Jezik.ToolTipOdustani
        ToolTip.SetToolTip(txtID, My.Resources.Jezik.IDpodatka)

        ' Adding is only possible when the frmPocetna.Dodavanje flag is set; the tooltip above
        ' explains a disabled button.
        NavigatorAddNew.Enabled = frmPocetna.Dodavanje
        ToolTipoviStatusStrip()

        Select Case Kak
            Case Maticni.Kako.All
            Case Maticni.Kako.AddNew
                ' Hides every navigator item except the last two, e.g. with 12 items indices 0 to
                ' 9 are hidden and 10 and 11 stay visible.
                For i = 0 To Navigator.Items.Count - 1 - 2
                    Navigator.Items(i).Visible = False
                Next
                BindingSource.AddNew()
                ' Records the first column of the freshly added row so JeliNoviID treats it as
                ' created in this session.
                arraList.Add(BindingSourceCurrent.Item(0))
                ' With selection off and focus redirected to txtNaziv, the list cannot be used to
                ' move away from the row being added or edited.
                ListBox.SelectionMode = SelectionMode.None
                AddHandler ListBox.GotFocus, AddressOf ListBox_GotFocus
            Case Maticni.Kako.Edit
                For i = 0 To Navigator.Items.Count - 1 - 2
                    Navigator.Items(i).Visible = False
                Next
                BindingSource.Position = BindingSource.Find(strIDTabl(tabl), idd)
                ListBox.SelectionMode = SelectionMode.None
                AddHandler ListBox.GotFocus, AddressOf ListBox_GotFocus
        End Select
        ErrorProvider.SetIconAlignment(txtNaziv, ErrorIconAlignment.MiddleLeft)
        ErrorProvider.BlinkStyle = ErrorBlinkStyle.AlwaysBlink
    End Sub
    ''' <summary>
    ''' Clears the shared djeluj flag and discards every uncommitted change in the edited table, not
    ''' only the current row.
    ''' </summary>
    Private Sub frmKategorije_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Global.VELLELOR.Data.VELLELOR_DatabaseDataSet.djeluj = False
        VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).RejectChanges()
    End Sub
#Region "   HandleClicked "
    Private Sub FrmDrzava_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim txt As TextBox
        Dim NijeMultine As Boolean = False
        ' Only an exact TextBox type is checked; Multiline is read so that Enter still inserts
        ' line breaks in multi-line boxes.
        If Me.ActiveControl.GetType Is GetType(TextBox) Then
            txt = Me.ActiveControl
            NijeMultine = txt.Multiline
        End If

        If Not NijeMultine Then
            ' Key code 13 is Enter; the key press is suppressed and focus moves to the next
            ' control in tab order, wrapping at the end.
            If e.KeyCode = 13 Then
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub
#End Region
#Region " Status Strip "
    Public Sub StatusStrip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusStrip.GotFocus
        Dim c As Control = sender
        sslTip.Image = My.Resources.Information
        ' Types are compared exactly, so subclasses of these controls fall through to the plain
        ' ToolTip lookup in the last branch.
        If sender.GetType.Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim dtp As Kontrole.Date1TimePickerEx = sender
            sslTip.Text = dtp.ToolTip
        ElseIf sender.GetType.Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim cmb As Kontrole.ComboBoxExt = sender
            sslTip.Text = ToolTip.GetToolTip(cmb)
        ElseIf sender.GetType.Equals(GetType(TabPage)) Then
            Dim tp As TabPage = sender
            sslTip.Text = tp.ToolTipText
        Else
            sslTip.Text = ToolTip.GetToolTip(c)
        End If
    End Sub
    Public Sub ToolTipoviStatusStrip()
        Dim ctl As Control
        ' Only the direct children of this control get the handler; controls nested inside
        ' containers do not update the status strip on focus.
        For Each ctl In Me.Controls
            AddHandler ctl.GotFocus, AddressOf StatusStrip_GotFocus
        Next
    End Sub
#End Region

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorSave.Click

        ' Validate runs txtNaziv_Validating, which sets Duplikat; a blank or duplicate name stops
        ' the save here.
        Me.Validate()
        If Duplikat Then Exit Sub

        Try
            ' Commits the pending edit and keeps the same row current, so txtID still holds the ID
            ' handed out below.
            BindingSource_EndEdit()
            Select Case BrojTabl

                Case 0
                    Dim NovaDjelatnostTofsa As New VELLELOR_DatabaseDataSetTableAdapters.tblDjelatnostTableAdapter
                    ' Update is only called when the table has added, changed or deleted rows; the
                    ' ID is passed on either way.
                    If VELLELOR_DatabaseDataSet.tblDjelatnost.GetChanges IsNot Nothing Then
                        NovaDjelatnostTofsa.Update(VELLELOR_DatabaseDataSet.tblDjelatnost)
                    End If
                    FormPartner.NovaDjelatnost = txtID.Text

                Case 1
                    Dim NovaKategorijaKontaktiTofsa As New VELLELOR_DatabaseDataSetTableAdapters.tblKategorijaKontaktiTableAdapter
                    If VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).GetChanges IsNot Nothing Then
                        NovaKategorijaKontaktiTofsa.Update(VELLELOR_DatabaseDataSet.tblKategorijaKontakti)
                    End If
                    frmKontakti.NovaKategorija = txtID.Text

                Case 2
                    Dim NoviProgramTofsa As New VELLELOR_DatabaseDataSetTableAdapters.tblProgramiTableAdapter
                    If VELLELOR_DatabaseDataSet.tblProgrami.GetChanges IsNot Nothing Then
                        NoviProgramTofsa.Update(VELLELOR_DatabaseDataSet.tblProgrami)
                    End If
                    frmKontakti.NoviProgram = txtID.Text
            End Select

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
            ' On a failed update every pending change in the table is discarded, so the user loses
            ' unsaved edits and deletions.
            VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).RejectChanges()
        End Try

        Dim frm As Form = ParentForm
        ' Requires the parent form to have an owner; focus goes back to it after the save attempt.
        frm.Owner.Focus()

    End Sub
#Region " Metode "
    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MenuOnOff()
    End Sub

#End Region
    Public ReadOnly Property BindingSourceCurrent() As DataRowView
        Get
            Return CType(BindingSource.Current, DataRowView)
        End Get
    End Property
    Private Sub txtNaziv_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNaziv.Validating
        ' Only spaces are trimmed; tabs or other whitespace remain part of the name.
        Dim NazivTestno As String = txtNaziv.Text.Trim(" ")

        ' A blank name sets the error icon and sets Duplikat, so the save is stopped.
        If NazivTestno.Length < 1 Then
            Duplikat = True
            Select Case BrojTabl
                Case 0
                    Me.ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.TipDjelatnost)
                Case 1
                    Me.ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.TipKategorijaKontakti)
                Case 2
                    Me.ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.TipProgram)
            End Select
            Exit Sub
        End If

        ' Column 0 is compared with the ID and column 1 with the name, so this relies on that
        ' column order in each of the three tables. Example: a row with ID 5 named Trgovina
        ' exists; editing row 7 to "trgovina " trims to "trgovina", matches case-insensitively,
        ' and 5 differs from 7, so it counts as a duplicate, while editing row 5 itself excludes
        ' it.
        Dim Duplikati = (From drza As DataRow In VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl))
                Where LCase(drza(1)) = LCase(NazivTestno) And drza(0) <> txtID.Text
                Select drza(1) Distinct).AsEnumerable

        If (Duplikati.Count) > 0 Then
            Select Case BrojTabl
                Case 0
                    Me.ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.DjelatnostDuplikat)
                Case 1
                    Me.ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.KategorijaDuplikat)
                Case 2
                    Me.ErrorProvider.SetError(txtNaziv, My.Resources.Jezik.ProgramDuplikat)
            End Select
            Duplikat = True
        Else
            Duplikat = False
            ' Writes the trimmed name back before committing so the stored value has no
            ' surrounding spaces.
            txtNaziv.Text = NazivTestno
            BindingSource_EndEdit()
            txtNaziv.AutoCompleteCustomSource.Add(NazivTestno)
            Me.ErrorProvider.SetError(txtNaziv, "")
        End If
    End Sub

    Private Sub BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BindingSource.CurrentChanged
        MenuOnOff()
    End Sub

    Private Sub BindingSource_EndEdit()
        ' The ID is captured first because EndEdit can move the row under the name sort; finding
        ' it by ID again keeps the same row current, e.g. renaming the last row to a name starting
        ' with A moves it to the top, and Find restores its new position.
        Dim currID As String = txtID.Text
        BindingSource.EndEdit()
        BindingSource.Position = BindingSource.Find(strIDTabl(BrojTabl), currID)
    End Sub

    Private Sub BindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles BindingSource.ListChanged
        ' Any list change abandons the current edit and clears the error icon.
        BindingSource.CancelEdit()
        Me.ErrorProvider.SetError(txtNaziv, "")
    End Sub

#Region "Enabling controls"
    Private Sub MenuOnOff()
        ' With no current row txtID is empty, and CLng on it in the OnOff methods would fail, so
        ' nothing is updated.
        If (txtID.TextLength < 1) Then Exit Sub

        Select Case BrojTabl
            Case 0
                DjelatnostOnOff()
            Case 1
                KategorijeOnOff()
            Case 2
                ProgramOnOff()
        End Select

        ' The delete tooltip is rebuilt from the row count and whether delete ended up enabled,
        ' after the table-specific method has decided.
        NavigatorDelete.ToolTipText = tooltipovi(BindingSource.Count, NavigatorDelete.Enabled)
        If txtNaziv.Focused Then
            sslTip.Text = ToolTip.GetToolTip(txtNaziv)
        End If
    End Sub

    Private Sub DjelatnostOnOff()
        ' References are counted in the database through LINQ to SQL, not in the DataSet, so links
        ' that exist only in unsaved data are not seen.
        Dim db As New LinqToSqlDataContext(My.Settings.VELLELOR_DatabaseConnectionString)

        ' Delete is allowed only when no partner uses this ID and either the frmPocetna.Brisanje
        ' flag is set or the row was added in this session.
        NavigatorDelete.Enabled = (((From p In db.tblPartners
                                    Where p.ID_Djelatnost = CLng(txtID.Text)).Count < 1) And
                                    (frmPocetna.Brisanje Or JeliNoviID))

        ' Editing follows the same rule with the frmPocetna.Izmjene flag; unlike the other two
        ' tables, ReadOnly and the tooltip are set on every call.
        If (frmPocetna.Izmjene Or JeliNoviID) Then
            txtNaziv.ReadOnly = False
            ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip)
        Else
            txtNaziv.ReadOnly = True
            ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
        End If
    End Sub

    Private Sub ProgramOnOff()
        Dim db As New LinqToSqlDataContext(My.Settings.VELLELOR_DatabaseConnectionString)

        ' Delete needs no kontakti row with this ProgramID plus the Brisanje flag or a row added
        ' here.
        NavigatorDelete.Enabled = (((From p In db.tblKontaktis
                                Where p.ProgramID = CLng(txtID.Text)).Count < 1) And _
                                (frmPocetna.Brisanje Or JeliNoviID))

        If (frmPocetna.Izmjene Or JeliNoviID) Then
            ' ReadOnly and the tooltip only change on a transition; False And anything evaluates
            ' to False, so the box becomes editable.
            If txtNaziv.ReadOnly() Then
                txtNaziv.ReadOnly = False And (BindingSource.Count < 1)
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip)
            End If
        Else
            If Not txtNaziv.ReadOnly Then
                txtNaziv.ReadOnly = True
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            End If
        End If
    End Sub

    Private Sub KategorijeOnOff()
        Dim db As New LinqToSqlDataContext(My.Settings.VELLELOR_DatabaseConnectionString)

        ' Same rule as ProgramOnOff, checking the KategorijaID column of the kontakti table
        ' instead.
        NavigatorDelete.Enabled = (((From p In db.tblKontaktis
                                     Where p.KategorijaID = CLng(txtID.Text)).Count < 1) And
                                     (frmPocetna.Brisanje Or JeliNoviID))

        If (frmPocetna.Izmjene Or JeliNoviID) Then
            If txtNaziv.ReadOnly() Then
                txtNaziv.ReadOnly = False And (BindingSource.Count < 1)
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
            End If
        Else
            If Not txtNaziv.ReadOnly Then
                txtNaziv.ReadOnly = True
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            End If
        End If
    End Sub
#End Region


    Private Sub Navigator_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Navigator.ItemClicked
        ' Every navigator item except Delete first settles the current edit; Delete handles a new
        ' row on its own.
        If e.ClickedItem.Name = NavigatorDelete.Name Then Exit Sub
        KategorijeCancleEdit()
    End Sub

    Private Sub KategorijeCancleEdit()
        ' A blank or duplicate name is dropped with CancelEdit and the flag reset; otherwise the
        ' edit is committed and the same row kept current.
        If txtNaziv.TextLength < 1 Or Duplikat Then
            BindingSource.CancelEdit()
            Duplikat = False
        Else
            BindingSource_EndEdit()
        End If
        Me.ErrorProvider.SetError(txtNaziv, "")
    End Sub

    Private Sub ListBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        txtNaziv.Focus()
    End Sub

    Private Sub NavigatorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorCancel.Click
        ' Validation and commit run first so that GetChanges sees the last typed value; if the
        ' commit throws, the table is treated as having no changes.
        Me.Validate()
        Dim sasvimPromjene As Boolean = False
        Try
            BindingSource_EndEdit()
            If VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).GetChanges IsNot Nothing Then
                sasvimPromjene = True
            End If
        Catch ex As Exception
            sasvimPromjene = False
        End Try

        If sasvimPromjene Then
            If MsgBox(My.Resources.Jezik.Pohranjivanje, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Save_Click can still refuse a duplicate name; whatever it did not write is then
                ' discarded by RejectChanges below.
                Save_Click(Me, EventArgs.Empty)
            End If
        End If

        ' Runs whether or not the user saved, so every change that was not written through the
        ' adapter is lost when cancelling.
        VELLELOR_DatabaseDataSet.Tables(strTableName(BrojTabl)).RejectChanges()
        Dim frm As Form = ParentForm
        frm.Owner.Focus()

    End Sub
#Region " Buttons "
    Private Sub NavigatorDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorDelete.Click
        ' A row added and not yet saved is just cancelled without asking, clearing the duplicate
        ' state and error icon with it.
        If (BindingSourceCurrent.IsNew) Then
            BindingSource.CancelEdit()
            Duplikat = False
            Me.ErrorProvider.SetError(txtNaziv, "")
            Exit Sub
        End If

        Dim Pitanje As MsgBoxResult = MessageBox.Show(My.Resources.Jezik.Brisanje, _
                                                      My.Resources.Jezik.Brisanje2, _
                                                      MessageBoxButtons.YesNo, _
                                                      MessageBoxIcon.Question, _
                                                      MessageBoxDefaultButton.Button1)
        If Pitanje = Windows.Forms.DialogResult.Yes Then
            ' RemoveCurrent only marks the row deleted in the DataSet; it reaches the database
            ' through the adapter Update in Save_Click, and cancelling rejects it.
            BindingSource.RemoveCurrent()
        End If
    End Sub

    Public ReadOnly Property JeliNoviID() As Boolean
        Get
            ' With an empty list there is no current row to check, so the answer is False.
            If BindingSource.Count < 1 Then Return False

            ' ArrayList.Contains compares with Equals, so the first column value must match one
            ' recorded in AddNew or NavigatorAddNew.
            Return arraList.Contains(BindingSourceCurrent.Item(0))
        End Get
    End Property
    Private Sub NavigatorAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorAddNew.Click

        ' An empty name on the current row is abandoned before adding another, so blank new rows
        ' do not pile up.
        If txtNaziv.Text = "" Or txtNaziv.Text = Nothing Then
            BindingSource.CancelEdit()
        End If
        Global.VELLELOR.Data.VELLELOR_DatabaseDataSet.djeluj = True

        ' A new row is always editable regardless of the Izmjene flag, and its ID is recorded so
        ' JeliNoviID also allows deleting it.
        BindingSource.AddNew()
        txtNaziv.ReadOnly = False
        Select Case BrojTabl
            Case 0
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.DjelatnostToolTip)
            Case 1
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.KategorijaKontaktiDataGridViewToolTip)
            Case 2
                ToolTip.SetToolTip(txtNaziv, My.Resources.Jezik.ProgramiDataGridViewToolTip)
        End Select
        arraList.Add(BindingSourceCurrent.Item(0))

    End Sub
#End Region

End Class
