''' <summary>
''' Edits countries and their cities in a dataset passed in by the caller, with a country list and
''' panel above a city list and panel bound through the FK_tblGrad_tblDrzava relation. The
''' constructor binds the dataset and picks one of the Kako modes, which may start a new row or lock
''' parts of the form. The Validating handlers then trim names, flag duplicates and unlock the city
''' side only once the country is valid. DrzavaOnOf and GradOnOff recompute delete buttons and
''' read-only states when the current country, the current city or the city list changes, querying
''' the database for partners that use the row. Save writes countries and then cities through the
''' table adapters, while the close button asks first and rejects whatever is left unsaved.
''' </summary>
Public Class frmDrzava
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Draws a two-pixel bevel, semi-transparent white (alpha 100) on the top and left edges and
    ''' semi-transparent black on the right and bottom, then a one-pixel outline around the whole
    ''' form.
    ''' </summary>
    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Using penLight As New System.Drawing.Pen(System.Drawing.Color.FromArgb(100, &HFF, &HFF, &HFF), 2), _
              penDark As New System.Drawing.Pen(System.Drawing.Color.FromArgb(100, &H0, &H0, &H0), 2), _
              penOutline As New System.Drawing.Pen(System.Drawing.Color.FromArgb(&H0, 0, 0), 1)
            e.Graphics.DrawLine(penLight, 1, 1, Me.Width - 1, 1)
            e.Graphics.DrawLine(penDark, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
            e.Graphics.DrawLine(penDark, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
            e.Graphics.DrawLine(penLight, 1, Me.Height - 1, 1, 1)

            ' The outline is drawn last so it lies over the outer pixels of the bevel; Width - 1
            ' and Height - 1 put its right and bottom edges on the last pixel column and row
            ' rather than one past them.
            e.Graphics.DrawRectangle(penOutline, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using
    End Sub
    ''' <summary>
    ''' Corners use diameter 6, or 1 where a side joins a neighbour. The right and bottom arcs are
    ''' placed from re.Right and re.Bottom, so re may start anywhere.
    ''' </summary>
    Public Sub DrawArc(ByVal re As System.Drawing.Rectangle, ByVal pa As System.Drawing.Drawing2D.GraphicsPath)

        Dim LeftTop As Integer = 6
        Dim RightTop As Integer = 6
        Dim RightBottom As Integer = 6
        Dim LeftBottom As Integer = 6

        ' Each side that joins a neighbour gets diameter-1 corners, which are nearly square. For
        ' Left the right corners become 1, so a 100 by 20 rectangle keeps 6-pixel rounded corners
        ' on its left and sharp ones on its right; Center squares all four, and None keeps all
        ' four at 6.
        Select Case _grouppos
            Case e_groupPos.Left
                RightTop = 1
                RightBottom = 1
            Case e_groupPos.Center
                LeftTop = 1
                LeftBottom = 1
                RightTop = 1
                RightBottom = 1
            Case e_groupPos.Right
                LeftTop = 1
                LeftBottom = 1
            Case e_groupPos.Top
                LeftBottom = 1
                RightBottom = 1
            Case e_groupPos.Bottom
                LeftTop = 1
                RightTop = 1
        End Select

        ' Arcs go clockwise from the top-left corner (start 180) through top-right (270),
        ' bottom-right (0) and bottom-left (90), each sweeping 90 degrees; the path joins
        ' consecutive arcs with straight lines, and CloseFigure adds the last side back to the
        ' start.
        pa.AddArc(re.X, re.Y, LeftTop, LeftTop, 180, 90)
        pa.AddArc(re.Right - RightTop, re.Y, RightTop, RightTop, 270, 90)
        pa.AddArc(re.Right - RightBottom, re.Bottom - RightBottom, RightBottom, RightBottom, 0, 90)
        pa.AddArc(re.X, re.Bottom - LeftBottom, LeftBottom, LeftBottom, 90, 90)
        pa.CloseFigure()
    End Sub
    Private _grouppos As e_groupPos
    Public Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum
    ''' <summary>
    ''' Status strip passed by the caller, or Nothing; its PorukaStripLabel item shows focus help
    ''' and is cleared when the form closes.
    ''' </summary>
    Private WithEvents statuss As StatusStrip
    ''' <summary>
    ''' The Kako mode given to the constructor, kept as an Integer so Save can compare it
    ''' numerically.
    ''' </summary>
    Private Koji As Integer
    ''' <summary>
    ''' ID of the country to show in the edit and add-city modes; iddGrad holds the city ID passed
    ''' in.
    ''' </summary>
    Private idd As Long
    Private iddGrad As Long
    ''' <summary>
    ''' Name passed by the caller, written into the new country row in DrzavaAddNew mode.
    ''' </summary>
    Private stri As String
    Private Const CS_DROPSHADOW As Int32 = 131072
    ''' <summary>
    ''' Set by the two country Validating handlers when the name or the short name matches another
    ''' country's, and cleared again by cancelling or deleting the country edit.
    ''' </summary>
    Private DrzavaDuplikat As Boolean
    Private DrzavaSkracenoDuplikat As Boolean
    Private tooltipovi As New ToolTipovi

    ''' <summary>
    ''' The values run 0 to 4 in order, so GradAddNew (3) and GradEdit (4) are the only modes above
    ''' All (2); Save relies on that to decide whether to hand back a city.
    ''' </summary>
    Public Enum Kako
        DrzavaAddNew
        DrzavaEdit
        All
        GradAddNew
        GradEdit
    End Enum
    ''' <summary>
    ''' The dataset must hold tblDrzava and tblGrad with the FK_tblGrad_tblDrzava relation. The
    ''' binding source takes it before any mode-specific step runs, so the later Find and AddNew
    ''' calls act on the caller's rows.
    ''' </summary>
    Sub New(ByVal Kak As Kako, ByVal idDrzava As Long, ByVal idGrad As Long, ByVal c As DataSet, ByVal str As String, Optional ByRef status As StatusStrip = Nothing)

        ' This call is required by the designer.
        InitializeComponent()
        Pripremi(Me, components)
        statuss = status
        ' Hooks statuss_GotFocus to the direct children of the form and of both panels; tooltip
        ' text is read only when focus arrives, so tooltips set further down still reach the
        ' status label.
        ToolTipoviStatusStrip22()
        idd = idDrzava
        iddGrad = idGrad
        stri = str
        VELLELOR_DatabaseDataSet = c
        Koji = Kak
        ' Add any initialization after the InitializeComponent() call.
        bsDrzava.DataSource = VELLELOR_DatabaseDataSet
        ' The relation is given once its parent is the caller's dataset: Mono drops a relation given
        ' before its parent's list is made, and fails when the parent changes under it.
        BindingSource1.DataMember = "FK_tblGrad_tblDrzava"
        ' The city list follows bsGrad's position, not its own binding: Mono set that before the list
        ' held a new country's first city and threw, and the cities added after it were lost.
        lbxGrad.DataBindings("SelectedValue").ControlUpdateMode = ControlUpdateMode.Never
        ' Unsaved countries and cities count down from -1, IDs the database never gives: counting up
        ' from 0, a second new country took the ID saved for the first, and with it its cities.
        For Each stupac As DataColumn In {VELLELOR_DatabaseDataSet.tblDrzava.ID_DrzavaColumn, VELLELOR_DatabaseDataSet.tblGrad.ID_GradColumn}
            ' Only a positive step is flipped, so opening the form again on the same dataset
            ' leaves the negative counter where it already is.
            If stupac.AutoIncrementStep > 0 Then stupac.AutoIncrementStep = -1 : stupac.AutoIncrementSeed = -1
        Next

        ' Populate AutoComplete lists with Country names
        Dim qDrzave = From dr In VELLELOR_DatabaseDataSet.tblDrzava Select dr.Drzava
        ' Country names for the name box's autocomplete are gathered once here; validation adds
        ' each newly accepted name later.
        Me.txtDrzava.AutoCompleteCustomSource.AddRange(qDrzave.ToArray())

        Dim qSkraceneDrzave = From dr In VELLELOR_DatabaseDataSet.tblDrzava Select dr.DrzavaSkraceno

        ToolStripLabel1.Text = My.Resources.Jezik.DrzaveGradovi    ' add to toolstrip
        ToolStripButton1.ToolTipText = My.Resources.Jezik.ToolTipZatvori
        ToolStripButton2.ToolTipText = My.Resources.Jezik.ToolTipSnimi

        navDrzavaLabel.Text = My.Resources.Jezik.Drzava
        lblDrzava.Text = My.Resources.Jezik.Drzava & "*"
        lblPozivniBroj.Text = My.Resources.Jezik.PozivniBroj
        lblDrzavaSkraceno.Text = My.Resources.Jezik.DrzavaSkraceno & "*"

        navGradLabel.Text = My.Resources.Jezik.Grad
        lblNazivGrada.Text = My.Resources.Jezik.Grad & "*"
        lblGradPozivniBroj.Text = My.Resources.Jezik.PozivniBrojGrada

        ' Both add buttons follow frmPocetna.Dodavanje, and their tooltips below are built from
        ' that same enabled state.
        navDrzavaAddNew.Enabled = frmPocetna.Dodavanje
        navGradAddNew.Enabled = frmPocetna.Dodavanje

        ' ToolTips

        ToolTip.SetToolTip(txtDrzava, My.Resources.Jezik.ToolTipDrzava)
        ToolTip.SetToolTip(txtDrzavaSkraceno, My.Resources.Jezik.ToolTipDrzavaSkraceno)
        ToolTip.SetToolTip(txtPozivniBroj, My.Resources.Jezik.ToolTipPozivniBroj)

        ToolTip.SetToolTip(txtNazivGrada, My.Resources.Jezik.ToolTipNazivGrada)
        ToolTip.SetToolTip(txtGradPozivniBroj, My.Resources.Jezik.ToolTipPozivniBrojGrada)

        ToolTip.SetToolTip(txtID_Drzava, My.Resources.Jezik.IDpodatka)
        ToolTip.SetToolTip(txtID_Grad, My.Resources.Jezik.IDpodatka)
        ToolTip.SetToolTip(lbxDrzava, My.Resources.Jezik.ToolTipDrzavaLista)
        ToolTip.SetToolTip(lbxGrad, My.Resources.Jezik.ToolTipGradLista)
        navGradDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        navGradMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navGradMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navGradMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navGradMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        navGradAddNew.ToolTipText = tooltipovi.ToolTipDodaj(navGradAddNew.Enabled, "c")
        navGradPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navGradCount.ToolTipText = My.Resources.Jezik.ToolTipCount

        navDrzavaDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        navDrzavaMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navDrzavaMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navDrzavaMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navDrzavarMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        navDrzavaAddNew.ToolTipText = tooltipovi.ToolTipDodaj(navDrzavaAddNew.Enabled, "c")
        navDrzavaPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navDrzavaCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        ' ToolStripManager.Renderer is application-wide, so this renderer applies to every tool
        ' strip that uses the manager's renderer, not only this form's.
        ToolStripManager.Renderer = New MyRender

        ToolTipoviStatusStrip()
        ' All leaves the form as bound; the other four modes start a row, move to the given record
        ' or lock parts of the form before it is shown.
        Select Case Kak
            Case frmDrzava.Kako.All

            Case frmDrzava.Kako.DrzavaAddNew
                ' The new row is added before stri is assigned, so the passed-in name goes into
                ' the new record (into the row: Mono shows the row's own value again once the form
                ' is shown, and the typed name was lost).
                navDrzavaAddNew_Click(Me, EventArgs.Empty)
                txtDrzava.Focus()
                bsDrzavaCurrent("Drzava") = stri

                ' In add-country mode the country list takes no selection and passes focus to the
                ' name box, so the user can't move off the new row.
                lbxDrzava.SelectionMode = SelectionMode.None
                AddHandler lbxDrzava.GotFocus, AddressOf lbxDrzava_GotFocus
            Case frmDrzava.Kako.GradAddNew
                ' Adding a city fixes its country: the country fields turn read-only, the list
                ' locks, the country is found by idd and the new city row is added under it.
                txtDrzavaSkraceno.ReadOnly = True
                txtDrzava.ReadOnly = True
                txtPozivniBroj.ReadOnly = True
                lbxDrzava.SelectionMode = SelectionMode.None
                bsDrzava.Position = bsDrzava.Find("ID_Drzava", idd)
                navGradAddNew_Click(Me, EventArgs.Empty)
                ' Width 406 with a height of just Panel1 and the top tool strip lets the form
                ' shrink once Panel2 is hidden; a hidden Panel2 also makes Save skip the country
                ' table.
                MinimumSize = New Size(406, Panel1.Height + ToolStrip1.Height)
                Panel2.Visible = False
            Case frmDrzava.Kako.GradEdit
                ' Items 1 to Count - 2 are hidden, keeping the first and last; with 12 items,
                ' items 1 through 10 go.
                For i As Integer = 1 To navDrzava.Items.Count - 2
                    navDrzava.Items.Item(i).Visible = False
                Next
                For i As Integer = 1 To navGrad.Items.Count - 2
                    navGrad.Items.Item(i).Visible = False
                Next
                txtDrzavaSkraceno.ReadOnly = True
                txtDrzava.ReadOnly = True
                txtPozivniBroj.ReadOnly = True
                lbxDrzava.SelectionMode = SelectionMode.None
                lbxGrad.SelectionMode = SelectionMode.None
                AddHandler lbxDrzava.GotFocus, AddressOf lbxDrzava_GotFocus
                ' The country is found first so that bsGrad, bound through the relation, lists
                ' that country's cities before the city ID is looked up among them.
                bsDrzava.Position = bsDrzava.Find("ID_Drzava", idd)

                bsGrad.Position = bsGrad.Find("ID_Grad", idGrad)
                For i As Integer = 0 To navGrad.Items.Count - 1
                    navDrzava.Items.Item(i).Visible = False
                Next
                lbxGrad.SelectionMode = SelectionMode.None
                AddHandler lbxGrad.GotFocus, AddressOf lbxGrad_GotFocus
                MinimumSize = New Size(406, Panel1.Height + ToolStrip1.Height)
                Panel2.Visible = False

            ' Edit-country mode keeps only the outer navigator items, moves to country idd and
            ' locks the list so editing stays on that record.
            Case frmDrzava.Kako.DrzavaEdit
                For i As Integer = 1 To navDrzava.Items.Count - 2
                    navDrzava.Items.Item(i).Visible = False
                Next
                bsDrzava.Position = bsDrzava.Find("ID_Drzava", idd)
                lbxDrzava.SelectionMode = SelectionMode.None
                AddHandler lbxDrzava.GotFocus, AddressOf lbxDrzava_GotFocus
                txtDrzava.Focus()

        End Select

    End Sub

#Region "FormClosing"

    Private Sub frmDrzava_FormClosing1(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    ''' <summary>
    ''' Sets the starting delete-button and read-only states before the user acts; the
    ''' CurrentChanged handlers keep them current afterward.
    ''' </summary>
    Private Sub frmDrzava_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        DrzavaOnOf()
        GradOnOff()
        frmPocetna.PrazniPopisi(bsGrad)
    End Sub

    ''' <summary>
    ''' Handles the close button's click rather than FormClosing. An error on the country name, the
    ''' short name or the city name stops any saving, the same three checks Save makes.
    ''' </summary>
    Private Sub frmDrzava_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        Dim pohrani As Boolean = False
        Dim PrekidajPohranu As Boolean = False
        ' Validate text boxes
        Potvrdi(Me)
        ' PrekidajPohranu ends True if any of the three boxes carries error text, tested in that
        ' order.
        If ErrorProviderDrzava.GetError(txtDrzava).Length < 1 Then
            If ErrorProviderDrzava.GetError(txtDrzavaSkraceno).Length < 1 Then
                If ErrorProviderDrzava.GetError(txtNazivGrada).Length > 0 Then
                    PrekidajPohranu = True
                End If
            Else
                PrekidajPohranu = True
            End If
        Else
            PrekidajPohranu = True
        End If

        ' pohranjivanje podataka u dataset
        If PrekidajPohranu = False Then
            ' Ending the edits lets GetChanges see them; if either commit throws, pohrani is
            ' cleared and no save is offered.
            Try
                bsDrzava_EndEdit()
                If Me.VELLELOR_DatabaseDataSet.tblDrzava.GetChanges IsNot Nothing Then
                    pohrani = True
                End If

                Try
                    bsGrad_EndEdit()
                    If Me.VELLELOR_DatabaseDataSet.tblGrad.GetChanges IsNot Nothing Then
                        pohrani = True
                    End If
                Catch ex As Exception
                    pohrani = False
                End Try
            Catch ex As Exception
                pohrani = False
            End Try
        End If
        ' The question is asked on unsaved changes or on errors. With errors, Yes returns and
        ' leaves the form open for correction, while No falls through and discards; without
        ' errors, Yes runs Save_Click.
        If pohrani = True Or PrekidajPohranu = True Then
            If MessageBox.Show(My.Resources.Jezik.Pohranjivanje, "Form Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                  MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                If PrekidajPohranu = True Then
                    Return
                End If
                Save_Click(Me, EventArgs.Empty)
            End If
        End If
        ' Rows the adapters wrote are already accepted by the update, so RejectChanges drops only
        ' what was not saved, undoing the form's remaining edits in the caller's dataset.
        VELLELOR_DatabaseDataSet.tblDrzava.RejectChanges()
        VELLELOR_DatabaseDataSet.tblGrad.RejectChanges()
        Me.Close()

        ' Clears djeluj, which both add handlers set to True.
        VELLELOR_DatabaseDataSet.djeluj = False
        If statuss IsNot Nothing Then statuss.Items("PorukaStripLabel").Text = ""
    End Sub


#End Region

    ''' <summary>
    ''' The same three error checks as closing; any error ends Save with nothing written.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        Potvrdi(Me)
        If ErrorProviderDrzava.GetError(txtDrzava).Length < 1 Then
            If ErrorProviderDrzava.GetError(txtDrzavaSkraceno).Length < 1 Then
                If ErrorProviderDrzava.GetError(txtNazivGrada).Length > 0 Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        ' pohranjivanje podataka u dataset
        Try
            ' The country table is written only while Panel2 is shown, so in the add-city and
            ' edit-city modes only tblGrad goes to the database. Countries are written before
            ' cities, the parent table of the relation before its child.
            If Panel2.Visible = True Then
                bsDrzava_EndEdit()

                If Me.VELLELOR_DatabaseDataSet.tblDrzava.GetChanges IsNot Nothing Then
                    adpDrzava.Update(Me.VELLELOR_DatabaseDataSet.tblDrzava)
                End If
            End If

            ' A failure in either update shows its message and returns with the form still open
            ' and the changes still pending in the dataset.
            Try
                bsGrad_EndEdit()
                If Me.VELLELOR_DatabaseDataSet.tblGrad.GetChanges IsNot Nothing Then
                    adpGrad.Update(Me.VELLELOR_DatabaseDataSet.tblGrad)
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
                Exit Sub
            End Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
            Exit Sub
        End Try
        ' Reached only when both updates succeeded.
        FormPartner.NovaDrzava = bsDrzavaCurrent(0)
        If Koji > 2 Then
            FormPartner.NoviGrad = txtID_Grad.Text
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' True on an NT-family platform at version 5.1 or later, the condition under which
    ''' CreateParams adds the drop-shadow class style.
    ''' </summary>
    Public Shared Function DropShadowSupported() As Boolean
        Dim os As OperatingSystem = Environment.OSVersion
        Return (os.Platform = PlatformID.Win32NT) And (os.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0)
    End Function

    ''' <summary>
    ''' CS_DROPSHADOW (0x20000) is ORed into the window class style when supported, giving the form
    ''' a shadow; otherwise the base parameters are returned unchanged.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim prms As CreateParams = MyBase.CreateParams
            If DropShadowSupported() Then
                prms.ClassStyle = prms.ClassStyle Or CS_DROPSHADOW
            End If
            Return prms
        End Get
    End Property

    ''' <summary>
    ''' Enter moves focus to the next tab stop, wrapping to the first, and the key press is
    ''' suppressed. Only a control whose exact type is TextBox is checked for Multiline, so
    ''' subclasses of TextBox are treated as single-line.
    ''' </summary>
    Private Sub FrmDrzava_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim txt As TextBox
        Dim MultiLine As Boolean = False

        ' Check to see if focus is in a textbox with Multiline = true
        If Me.ActiveControl.GetType Is GetType(TextBox) Then
            txt = DirectCast(Me.ActiveControl, TextBox)
            MultiLine = txt.Multiline
        End If

        ' Use Enter key to move to next control, if Multiline = false
        If MultiLine = False Then
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, _
                     True, True, True, True)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The current country row as a DataRowView, or Nothing when bsDrzava has no current item.
    ''' </summary>
    Public ReadOnly Property bsDrzavaCurrent() As System.Data.DataRowView
        Get
            Return CType(bsDrzava.Current, System.Data.DataRowView)
        End Get
    End Property
    ''' <summary>
    ''' True when the current country's first column value is in frmPocetna._ID_Drzava, False with
    ''' no countries; the delete and edit rules let such rows through without the global rights.
    ''' </summary>
    Public ReadOnly Property JeliNoviIDDrzava() As Boolean
        Get
            If bsDrzava.Count < 1 Then Return False
            Return frmPocetna._ID_Drzava.Contains(bsDrzavaCurrent.Item(0))
        End Get
    End Property
    ''' <summary>
    ''' Text equal to the bound Drzava value skips all checks. Otherwise the name is trimmed of
    ''' spaces and compared case-insensitively with every other country: typing " croatia " when
    ''' another row holds "Croatia" sets the duplicate error and locks the city side.
    ''' </summary>
    Private Sub txtDrzava_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDrzava.Validating
        Try
            Dim trimmedString As String
            If bsDrzava.Count < 1 Then Exit Sub
            If txtDrzava.Text.Equals(bsDrzavaCurrent("Drzava")) Then Exit Sub
            trimmedString = txtDrzava.Text.Trim(" "c)
            If trimmedString.Length < 1 Then
                ErrorProviderDrzava.SetError(sender, My.Resources.Jezik.TipDrzava)
                pnlGrad.Enabled = False
                navGrad.Enabled = False
            Else
                txtDrzava.Text = trimmedString
                ' The current row is left out by comparing each ID with the ID text box, which VB
                ' converts for the comparison with the Long column.
                Dim qrObrisani As IEnumerable(Of String) = From drza In VELLELOR_DatabaseDataSet.tblDrzava _
                Where drza.Drzava.ToLower = trimmedString.ToLower _
                And (drza.ID_Drzava <> txtID_Drzava.Text) Select drza.Drzava

                qrObrisani = qrObrisani.Distinct

                If qrObrisani.Count > 0 Then
                    ErrorProviderDrzava.SetError(sender, My.Resources.Jezik.DrzavaDuplikat)
                    DrzavaDuplikat = True
                    pnlGrad.Enabled = False
                    navGrad.Enabled = False
                Else
                    DrzavaDuplikat = False
                    ' The city side unlocks only when the short name is also filled and not a
                    ' duplicate. Math.Sign of the city count gives 0 or 1, so the city panel stays
                    ' off for a country with no cities while the navigator turns on to add one.
                    If txtDrzavaSkraceno.TextLength > 0 And DrzavaSkracenoDuplikat = False Then
                        bsDrzava_EndEdit()
                        txtDrzava.AutoCompleteCustomSource.Add(txtDrzava.Text)
                        pnlGrad.Enabled = True And CBool(Math.Sign(bsGrad.Count))
                        navGrad.Enabled = True

                    End If
                    ErrorProviderDrzava.SetError(sender, "")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' The same check for the short name, but without the unchanged-text shortcut, so it runs on
    ''' every validation against all other countries.
    ''' </summary>
    Private Sub txtDrzavaSkraceno_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDrzavaSkraceno.Validating
        Try
            Dim trimmedString As String
            trimmedString = txtDrzavaSkraceno.Text.Trim(" "c)
            If trimmedString.Length < 1 Then
                ErrorProviderDrzava.SetError(sender, My.Resources.Jezik.TipDrzavaSkraceno)
                pnlGrad.Enabled = False
                navGrad.Enabled = False
            Else
                txtDrzavaSkraceno.Text = trimmedString
                Dim qrObrisani As IEnumerable(Of String) = From drza In VELLELOR_DatabaseDataSet.tblDrzava _
                              Where drza.DrzavaSkraceno.ToLower = trimmedString.ToLower _
                              And (drza.ID_Drzava <> txtID_Drzava.Text) Select drza.DrzavaSkraceno

                qrObrisani = qrObrisani.Distinct

                If qrObrisani.Count > 0 Then
                    ErrorProviderDrzava.SetError(sender, My.Resources.Jezik.DrzavaSkracenoDuplikat)
                    pnlGrad.Enabled = False
                    navGrad.Enabled = False
                    DrzavaSkracenoDuplikat = True
                Else
                    DrzavaSkracenoDuplikat = False
                    ' Mirrors the name handler: the city side unlocks and the edit commits only
                    ' when the name is filled and not a duplicate.
                    If txtDrzava.TextLength > 0 And DrzavaDuplikat = False Then
                        pnlGrad.Enabled = True And CBool(Math.Sign(bsGrad.Count))
                        navGrad.Enabled = True

                        bsDrzava_EndEdit()
                        txtDrzava.AutoCompleteCustomSource.Add(txtDrzava.Text)

                    End If
                    ErrorProviderDrzava.SetError(sender, "")
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "")
        End Try
    End Sub

    ''' <summary>
    ''' Only trims spaces; the dialling code is not otherwise checked.
    ''' </summary>
    Private Sub txtPozivniBroj_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPozivniBroj.Validating
        txtPozivniBroj.Text = txtPozivniBroj.Text.Trim(" "c)


    End Sub

    ''' <summary>
    ''' Any navigator item but delete first drops an invalid country edit and settles the pending
    ''' city edit; delete is left out because its own handler decides what to cancel.
    ''' </summary>
    Private Sub navDrzava_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles navDrzava.ItemClicked
        If e.ClickedItem.Name = navDrzavaDelete.Name Then Exit Sub
        DrzavaCancleEdit()
        GradCancleEdit()
    End Sub

    Private Sub lbxDrzava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbxDrzava.Click

        DrzavaCancleEdit()
    End Sub
    ''' <summary>
    ''' Runs the form's validation, then cancels the country edit if a required box is empty or a
    ''' duplicate was flagged, clearing the flags and error marks so the row reverts. A valid edit
    ''' is left pending.
    ''' </summary>
    Private Sub DrzavaCancleEdit()
        Potvrdi(Me)
        If txtDrzavaSkraceno.TextLength < 1 Or txtDrzava.TextLength < 1 Or DrzavaDuplikat = True Or DrzavaSkracenoDuplikat = True Then
            bsDrzava.CancelEdit()
            DrzavaSkracenoDuplikat = False
            DrzavaDuplikat = False
            ErrorProviderDrzava.SetError(txtDrzava, "")
            ErrorProviderDrzava.SetError(txtDrzavaSkraceno, "")
        End If
    End Sub
    ''' <summary>
    ''' The ID is read before Zavrsi and used to find the row again afterward, keeping the same
    ''' country current once the edit ends; a new row's negative ID works the same way.
    ''' </summary>
    Private Sub bsDrzava_EndEdit()
        Dim ID_Drzava As String = txtID_Drzava.Text
        Zavrsi(Me, bsDrzava)
        bsDrzava.Position = bsDrzava.Find("ID_Drzava", ID_Drzava)
    End Sub
    ''' <summary>
    ''' The city panel and navigator stay off until the new country passes validation, and delete
    ''' turns on so the new row can be dropped.
    ''' </summary>
    Private Sub navDrzavaAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navDrzavaAddNew.Click

        txtDrzava.Focus()
        VELLELOR_DatabaseDataSet.djeluj = True


        bsDrzava.AddNew()
        pnlGrad.Enabled = False
        navGrad.Enabled = False
        navDrzavaDelete.Enabled = True

        txtDrzava.Focus()

    End Sub

    Private Sub bsDrzava_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsDrzava.CurrentChanged
        ' Handle OnOff (enable/disable) delete button.
        DrzavaOnOf()
    End Sub
    ''' <summary>
    ''' Returns at once when no ID is shown. Delete is off when any partner in the database uses
    ''' this country, or when delete rights are off and the row is not listed; And binds tighter
    ''' than Or, so 0 partners, Brisanje False and an unlisted row give broj 0.
    ''' </summary>
    Private Sub DrzavaOnOf()
        If txtID_Drzava.TextLength < 1 Then Exit Sub
        Dim DB As New LinqToSqlDataContext
        DB.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString
        Dim broj As Integer
        ' Each call opens a LINQ to SQL context and counts tblPartners rows with this ID; the text
        ' box must hold a number for CType to succeed.
        Dim qDiskontiClen = DB.tblPartners.Count(Function(p) p.ID_Drzava = CType(txtID_Drzava.Text, Long))

        If qDiskontiClen >= 1 Or (frmPocetna.Brisanje = False And JeliNoviIDDrzava = False) Then
            broj = 0
        Else
            broj = 1
        End If
        ' The Integer 0 or 1 converts to False or True.
        navDrzavaDelete.Enabled = broj
        navDrzavaDelete.ToolTipText = tooltipovi.ToolTipBrisanje(bsDrzava.Count, navDrzavaDelete.Enabled)

        ' Handle OnOff (enable/disable)  of text box & other controls
        If frmPocetna.Izmjene = True Or JeliNoviIDDrzava = True Then
            txtDrzava.ReadOnly = False
            ToolTip.SetToolTip(txtDrzava, My.Resources.Jezik.ToolTipDrzava)
            txtDrzavaSkraceno.ReadOnly = False
            ToolTip.SetToolTip(txtDrzavaSkraceno, My.Resources.Jezik.ToolTipDrzavaSkraceno)
            txtPozivniBroj.ReadOnly = False
            ToolTip.SetToolTip(txtPozivniBroj, My.Resources.Jezik.ToolTipPozivniBroj)
        Else
            txtDrzava.ReadOnly = True
            ToolTip.SetToolTip(txtDrzava, My.Resources.Jezik.ToolTipDrzava & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            txtDrzavaSkraceno.ReadOnly = True
            ToolTip.SetToolTip(txtDrzavaSkraceno, My.Resources.Jezik.ToolTipDrzavaSkraceno & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            txtPozivniBroj.ReadOnly = True
            ToolTip.SetToolTip(txtPozivniBroj, My.Resources.Jezik.ToolTipPozivniBroj & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
        End If
    End Sub
    ''' <summary>
    ''' Attached only in the modes that lock the country list, it sends focus on to the name box.
    ''' </summary>
    Private Sub lbxDrzava_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        txtDrzava.Focus()
    End Sub


    ''' <summary>
    ''' Rebuilds the city-name autocomplete for the new current country. The query is deferred and
    ''' runs in ToArray after Clear, so if reading the current country throws, the list is left
    ''' empty.
    ''' </summary>
    Private Sub bsDrzava_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsDrzava.PositionChanged
        ' Populate AutoComplete lists with City names
        Try
            Dim qGradovi = From gr In VELLELOR_DatabaseDataSet.tblGrad _
             Where gr.ID_Drzava = bsDrzavaCurrent("ID_Drzava") Select gr.NazivGrada
            txtNazivGrada.AutoCompleteCustomSource.Clear()
            txtNazivGrada.AutoCompleteCustomSource.AddRange(qGradovi.ToArray())
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' A new, unsaved country is simply cancelled with no question and its flags reset; a stored
    ''' one is removed from the dataset after Yes and reaches the database on the next Save.
    ''' </summary>
    Private Sub navDrzavaDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navDrzavaDelete.Click
        If bsDrzavaCurrent.IsNew Then
            bsDrzava.CancelEdit()
            DrzavaSkracenoDuplikat = False
            DrzavaDuplikat = False
            ErrorProviderDrzava.SetError(txtDrzava, "")
            ErrorProviderDrzava.SetError(txtDrzavaSkraceno, "")
            Exit Sub

        End If
        If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            bsDrzava.RemoveCurrent()
        End If

    End Sub

#Region "bsGrad"

    Public ReadOnly Property bsGradCurrent() As System.Data.DataRowView
        Get
            Return CType(bsGrad.Current, System.Data.DataRowView)
        End Get
    End Property
    ''' <summary>
    ''' True when the current city's first column value is in frmPocetna._ID_Grad, False with no
    ''' cities.
    ''' </summary>
    Public ReadOnly Property JeliNoviIDGrad() As Boolean
        Get
            If bsGrad.Count < 1 Then Return False
            Return frmPocetna._ID_Grad.Contains(bsGradCurrent.Item(0))
        End Get
    End Property

    Private Sub txtGradPozivniBroj_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGradPozivniBroj.Validating
        txtGradPozivniBroj.Text = txtGradPozivniBroj.Text.Trim(" "c)

    End Sub


    ''' <summary>
    ''' An empty name marks the error and disables the country panel, so the user can't switch
    ''' country while the city has no name. A filled name is trimmed, committed with the list's
    ''' drawing paused and added to autocomplete.
    ''' </summary>
    Private Sub txtNazivGrada_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNazivGrada.Validating
        Dim trimmedString As String = txtNazivGrada.Text.Trim(" "c)
        If trimmedString.Length < 1 Then
            ErrorProviderDrzava.SetError(sender, My.Resources.Jezik.TipGrad)
            pnlDrzava.Enabled = False
            Exit Sub
        Else
            txtNazivGrada.Text = trimmedString
            lbxGrad.BeginUpdate()
            bsGrad_EndEdit()
            lbxGrad.EndUpdate()
            txtNazivGrada.AutoCompleteCustomSource.Add(txtNazivGrada.Text)
            pnlDrzava.Enabled = True
            ErrorProviderDrzava.SetError(sender, "")
            Exit Sub
        End If
    End Sub

    Private Sub bsGrad_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsGrad.CurrentChanged
        ' Handle OnOff (enable/disable) button

        GradOnOff()
    End Sub
    Private Sub bsGrad_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles bsGrad.ListChanged
        ' Any change to the city list clears the city-name error mark first.
        ErrorProviderDrzava.SetError(txtNazivGrada, "")


        ' Runs on every change of the city list and narrows what DrzavaOnOf sets. A country's
        ' delete button is on only when it has no cities and delete rights are granted.
        DrzavaOnOf()
        ' Math.Sign(count) = 0 holds only for zero cities; with 2 cities the sign is 1 and delete
        ' turns off whatever DrzavaOnOf decided.
        navDrzavaDelete.Enabled = navDrzavaDelete.Enabled And Math.Sign(bsGrad.Count) = 0 And frmPocetna.Brisanje = True
        If navDrzavaDelete.Enabled = True Then

            navDrzavaDelete.ToolTipText = tooltipovi.ToolTipBrisanje(bsDrzava.Count, navDrzavaDelete.Enabled)

        Else

            navDrzavaDelete.ToolTipText = tooltipovi.ToolTipBrisanje(bsDrzava.Count, navDrzavaDelete.Enabled)
        End If
    End Sub
    ''' <summary>
    ''' The country panel locks while the current city is a new row, so a half-entered city can't be
    ''' left by switching country; with no cities it stays on.
    ''' </summary>
    Private Sub GradOnOff()
        If bsGrad.Count > 0 Then

            pnlDrzava.Enabled = Not bsGradCurrent.IsNew
        Else
            pnlDrzava.Enabled = True
        End If

        ' The city panel is enabled only if the country has cities, the one shown or others.
        pnlGrad.Enabled = CBool(Math.Sign(bsGrad.Count))
        ' An empty city ID means no city is shown, and the partner check is skipped.
        If txtID_Grad.TextLength < 1 Then
            navGrad.Enabled = True
            navGradDelete.Enabled = bsGrad.Count > 0 And (frmPocetna.Brisanje = True Or JeliNoviIDGrad)
            navGradDelete.ToolTipText = tooltipovi.ToolTipBrisanje(bsGrad.Count, navGradDelete.Enabled)
            Exit Sub
        End If

        Dim DB As New LinqToSqlDataContext
        DB.Connection.ConnectionString = My.Settings.VELLELOR_DatabaseConnectionString

        ' AndAlso binds tighter than OrElse: delete is off if any partner uses this city, or if
        ' delete rights are off and the city is not in frmPocetna._ID_Grad. With 0 partners and
        ' Brisanje True, Not (False OrElse False) turns it on.
        navGradDelete.Enabled = Not (DB.tblPartners.Count(Function(p) p.ID_Grad = CType(txtID_Grad.Text, Long)) >= 1 OrElse frmPocetna.Brisanje = False AndAlso JeliNoviIDGrad = False)

        navGradDelete.ToolTipText = tooltipovi.ToolTipBrisanje(bsGrad.Count, navGradDelete.Enabled)
        ' City fields are editable with edit rights or for listed rows; otherwise they turn
        ' read-only with the rights-off note in their tooltips.
        If frmPocetna.Izmjene = True Or JeliNoviIDGrad = True Then
            txtNazivGrada.ReadOnly = False
            ToolTip.SetToolTip(txtNazivGrada, My.Resources.Jezik.ToolTipNazivGrada)
            txtGradPozivniBroj.ReadOnly = False
            ToolTip.SetToolTip(txtGradPozivniBroj, My.Resources.Jezik.ToolTipPozivniBrojGrada)
        Else
            txtNazivGrada.ReadOnly = True
            ToolTip.SetToolTip(txtNazivGrada, My.Resources.Jezik.ToolTipNazivGrada & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
            txtGradPozivniBroj.ReadOnly = True
            ToolTip.SetToolTip(txtGradPozivniBroj, My.Resources.Jezik.ToolTipPozivniBrojGrada & " (" & My.Resources.Jezik.ToolTipDozvolaIzmjeneOFF & ")")
        End If
    End Sub

    Private Sub lbxGrad_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
#Region "Buttons"


#End Region

#End Region

    ''' <summary>
    ''' Any city navigator item but delete settles the pending city edit first.
    ''' </summary>
    Private Sub navGrad_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles navGrad.ItemClicked
        If e.ClickedItem.Name = navGradDelete.Name Then Exit Sub
        GradCancleEdit()
    End Sub

    Private Sub lbxGrad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbxGrad.Click
        GradCancleEdit()
    End Sub
    ''' <summary>
    ''' An empty name cancels the edit, dropping a new blank row, while a filled one is committed;
    ''' the error mark is cleared in both cases.
    ''' </summary>
    Private Sub GradCancleEdit()
        Potvrdi(Me)
        If txtNazivGrada.TextLength < 1 Then
            bsGrad.CancelEdit()

        Else
            bsGrad_EndEdit()
        End If
        ErrorProviderDrzava.SetError(txtNazivGrada, "")
    End Sub
    ''' <summary>
    ''' Like bsDrzava_EndEdit, restores the city by its ID after Zavrsi. EndUpdate here pairs with
    ''' the BeginUpdate in navGradAddNew_Click, so the list redraws once the new city is committed.
    ''' </summary>
    Private Sub bsGrad_EndEdit()
        Dim ID_Grad As String = txtID_Grad.Text

        Zavrsi(Me, bsGrad)
        lbxGrad.EndUpdate()
        bsGrad.Position = bsGrad.Find("ID_Grad", ID_Grad)

    End Sub
    ''' <summary>
    ''' A new city is cancelled at once and its name box turned white again; a stored city needs
    ''' confirmation and reaches the database on Save.
    ''' </summary>
    Private Sub navGradDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navGradDelete.Click
        If bsGradCurrent.IsNew Then
            bsGrad.CancelEdit()
            ErrorProviderDrzava.SetError(txtNazivGrada, "")
            txtNazivGrada.BackColor = Color.White
            Exit Sub
        End If


        If MessageBox.Show(My.Resources.Jezik.Brisanje, _
                                  My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, _
                                  MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) _
                                   = Windows.Forms.DialogResult.Yes Then
            bsGrad.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' BeginUpdate pauses drawing of the city list until bsGrad_EndEdit calls EndUpdate.
    ''' </summary>
    Private Sub navGradAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navGradAddNew.Click
        lbxGrad.BeginUpdate()
        txtNazivGrada.Focus()
        VELLELOR_DatabaseDataSet.djeluj = True

        ' With bsGrad's binding suspended, the row is built straight in tblGrad: an empty name,
        ' column 1 set to the current country's first column to tie it to that country, and the
        ' boxes made editable by hand. Otherwise AddNew goes through the relation-bound source.
        If bsGrad.IsBindingSuspended Then
            Dim dt As DataTable = Me.VELLELOR_DatabaseDataSet.tblGrad
            Dim dr As DataRow = dt.NewRow()
            dr.Item("NazivGrada") = ""
            dr.Item(1) = bsDrzavaCurrent.Item(0)
            dt.Rows.Add(dr)
            pnlDrzava.Enabled = False
            txtNazivGrada.Focus()
            txtNazivGrada.ReadOnly = False
            ToolTip.SetToolTip(txtNazivGrada, My.Resources.Jezik.ToolTipNazivGrada)
            txtGradPozivniBroj.ReadOnly = False
            ToolTip.SetToolTip(txtGradPozivniBroj, My.Resources.Jezik.ToolTipPozivniBrojGrada)
        Else
            bsGrad.AddNew()
        End If
        ' The city panel is off while the country has no city, so it is turned on for the first.
        pnlGrad.Enabled = True
        txtNazivGrada.Focus()


        ' The country panel stays locked until the city name passes validation.
        pnlDrzava.Enabled = False

    End Sub
    Sub StatusStrip_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Shows the focused control's tooltip in the status label with an information icon. Date
    ''' pickers, extended combo boxes and tab pages get the icon but leave the text unchanged, and
    ''' nothing happens without a status strip.
    ''' </summary>
    Private Sub statuss_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles statuss.GotFocus
        Dim kon1 As Control
        Dim thisPage As TabPage
        If statuss Is Nothing Then Exit Sub
        kon1 = DirectCast(sender, Control)
        statuss.Items("PorukaStripLabel").Image = My.Resources.Information
        If sender.GetType.Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim dp1 As Kontrole.Date1TimePickerEx
            dp1 = CType(sender, Kontrole.Date1TimePickerEx)
        ElseIf sender.GetType.Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim cb1 As Kontrole.ComboBoxExt
            cb1 = CType(sender, Kontrole.ComboBoxExt)
        ElseIf sender.GetType.Equals(GetType(TabPage)) Then

            thisPage = DirectCast(sender, TabPage)
        Else
            statuss.Items("PorukaStripLabel").Text =
                      ToolTip.GetToolTip(kon1)

        End If
    End Sub
    ''' <summary>
    ''' Only direct children of the form and of the two panels are hooked; controls nested one level
    ''' deeper get no handler.
    ''' </summary>
    Sub ToolTipoviStatusStrip()
        Dim c As Control
        For Each c In Me.Controls
            AddHandler c.GotFocus, AddressOf StatusStrip_GotFocus
        Next

        For Each c In pnlDrzava.Controls
            AddHandler c.GotFocus, AddressOf StatusStrip_GotFocus
        Next
        For Each c In pnlGrad.Controls
            AddHandler c.GotFocus, AddressOf StatusStrip_GotFocus
        Next

    End Sub
    ''' <summary>
    ''' Called once from the constructor after statuss is set; each call adds one more handler to
    ''' every control it reaches.
    ''' </summary>
    Sub ToolTipoviStatusStrip22()
        Dim c As Control
        For Each c In Me.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus

        Next

        For Each c In pnlDrzava.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus
        Next
        For Each c In pnlGrad.Controls
            AddHandler c.GotFocus, AddressOf statuss_GotFocus
        Next

    End Sub
End Class
