Imports System.Text.RegularExpressions
Imports System.Data.SqlClient


''' <summary>
''' Edits the application's user accounts in tblAppUsers through the binding source bsAppUsers, with
''' one Validating handler per field, a navigator toolbar, and a save that writes to the database
''' and to an XML file. Load fills the group and user tables and translates every caption. Users
''' outside the admin roles see only their own record. Two flags tie the handlers together. _pass
''' says whether the password for the current row is confirmed and stored in hashed form; it is
''' reset when the row changes and cleared when the password is being changed. _cancel is set by
''' KorisniciCancleEdit, which runs from the navigator's ItemClicked handler; each save, add, delete
''' and move handler runs only while _cancel is True and then sets it back to True.
''' </summary>
Public Class frmDjelatnici

    ' movable
    Dim mDragging As Boolean
    ''' <summary>
    ''' Grab point in TitleLabel coordinates, recorded on MouseDown and kept fixed for the whole
    ''' drag.
    ''' </summary>
    Dim mMousePos As Point

    '' drag

    Private WithEvents statuss As StatusStrip

    ''' <summary>
    ''' Window class style bit that CreateParams adds when DropShadowSupported returns True.
    ''' </summary>
    Const CS_DROPSHADOW As Int32 = &H20000

    ''' <summary>
    ''' Chooses which corners DrawArc rounds. Nothing in this class assigns it, so it keeps the
    ''' default None and DrawArc rounds all four corners.
    ''' </summary>
    Private _grouppos As e_groupPos

    Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum

    ' dll deklarations

    Const WM_LBUTTONUP As Int32 = 514
    Const WM_SYSCOMMAND As Integer = &H112
    Const MOUSE_MOVE As Integer = 61458
    Const HTCAPTION As Integer = 2
    Const WM_NCLBUTTONDOWN As Integer = &HA1

    Public Declare Function Sendmessage Lib "User32" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Long
    Public Declare Sub GetCursorPos Lib "User32" (ByVal lpPoint As POINTAPI)
    Private Declare Function releaseCapture Lib "user32" () As Long


    Public Structure ConvertPOINTAPI
        Dim xy As Long
    End Structure
    Public Structure POINTAPI
        Dim X As Integer
        Dim Y As Integer
    End Structure

#Region "Deklaracije"

    Dim m_win As IWin32Window
    Const GW_HWNDFIRST As Integer = 0

    ''' <summary>
    ''' Gate for the navigator commands: KorisniciCancleEdit sets it to False to stop the command
    ''' the user clicked, and each command handler sets it back to True when it finishes.
    ''' </summary>
    Private _cancel As Boolean = True 'dodano
    ''' <summary>
    ''' True while the current row's password counts as done: the row was loaded or moved to with a
    ''' stored password, or a new password was confirmed. Validating handlers that reset the
    ''' password set it to False; some of them assign 0 or 1, which convert to False or True.
    ''' </summary>
    Private _pass As Boolean = True


    Private Declare Function SetWindowText Lib "User32" ( _
                  ByVal hwnd As IntPtr, ByVal lpString As String _
                ) As Long

    'this API function enables to retrieve the window handles from the windows 
    'list in the Windows Manager itself.
    Private Declare Auto Function GetWindow Lib "user32.dll" Alias "GetWindow" _
      (ByVal hwnd As IntPtr, ByVal wCmd As Integer) As IntPtr

#End Region

 ''' <summary>
 ''' The status strip is stored before the GotFocus handlers are hooked, because statuss_GotFocus
 ''' writes into it. Assigning the WithEvents field also attaches the Handles statuss.GotFocus
 ''' clause.
 ''' </summary>
 Public Sub New(ByRef statusbarr As StatusStrip)
        ' InitializeComponent přidá do vlastností formuláře všechny komponenty  
        ' z designeru. Všechny proměnné, které jsou dané jako public jsou pak
        ' dostupné z kteréhokoliv modulu jako vlastnosti formuláře.
        InitializeComponent()
        Pripremi(Me, components)
        ' zde přiřadím formuláři vnitřní status bar z předávaného argumentu
        ' a tím pádem i všechny jeho položky - tlačítka, label-y atd.
        Me.statuss = statusbarr

        'tady se pak můžou provádět akce které mají nastat při vytváření
        'instance formuláře
        Call ToolTipoviStatusStrip22()
    End Sub

    ''' <summary>
    ''' Routes GotFocus from the form's direct child controls, and from the controls inside gbxIme
    ''' and gbxPass, to statuss_GotFocus. Controls nested deeper than those two group boxes are not
    ''' hooked.
    ''' </summary>
    Sub ToolTipoviStatusStrip22()

        Dim ctl As Control
        For Each ctl In Me.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next
        For Each ctl In Me.gbxIme.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next

        For Each ctl In Me.gbxPass.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next

    End Sub

    ''' <summary>
    ''' Puts the information icon on the status label, then copies the focused control's ToolTip
    ''' text into it. For date pickers, the extended combo boxes and tab pages the types are matched
    ''' exactly, so only the icon changes and the previous text stays on the label.
    ''' </summary>
    Private Sub statuss_GotFocus(ByVal sender As System.Object, ByVal e As EventArgs) Handles statuss.GotFocus
        Dim ctl As Control
        ctl = DirectCast(sender, Control)
        'prima status string i prikazuje ga u status baru
        statuss.Items("PorukaStripLabel").Image = My.Resources.Information

        If sender.GetType.Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim btxt As Kontrole.Date1TimePickerEx = DirectCast(sender, Kontrole.Date1TimePickerEx)

        ElseIf sender.GetType.Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim bTex As Kontrole.ComboBoxExt = DirectCast(sender, Kontrole.ComboBoxExt)

        ElseIf sender.GetType.Equals(GetType(TabPage)) Then
            Dim blank As TabPage = DirectCast(sender, TabPage)
        Else
            statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(ctl)

        End If

    End Sub

    ''' <summary>
    ''' Returns True on NT-family Windows at version 5.1 or later. For example 6.1 compares greater
    ''' than 5.1 and gives True, while 5.0 gives False.
    ''' </summary>
    Public Shared Function DropShadowSupported() As Boolean
        Dim o As OperatingSystem = Environment.OSVersion
        Return ((o.Platform = PlatformID.Win32NT) And (o.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0))
    End Function
    ''' <summary>
    ''' Adds the drop-shadow class style to the window class before the handle is created, only when
    ''' DropShadowSupported allows it.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            If (DropShadowSupported()) Then cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property


#Region "formatiranje"


    ''' <summary>
    ''' Draws a bevelled frame inside the client area: semi-transparent white lines on the top and
    ''' left edges, semi-transparent dark lines on the right and bottom, and a one-pixel black
    ''' outline around the outside.
    ''' </summary>
    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Using penWhite As New Pen(Color.FromArgb(100, 255, 255, 255), 2), penDark As New Pen(Color.FromArgb(100, 0, 0, 0), 2), penBlack As New Pen(Color.FromArgb(0, 0, 0), 1)
            'white top
            e.Graphics.DrawLine(penWhite, 1, 1, Me.Width - 1, 1)

            'border right 
            e.Graphics.DrawLine(penDark, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)

            'border bottom
            e.Graphics.DrawLine(penDark, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)

            'white border
            e.Graphics.DrawLine(penWhite, 1, Me.Height - 1, 1, 1)

            e.Graphics.DrawRectangle(penBlack, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using

    End Sub

    ''' <summary>
    ''' Appends a closed rounded rectangle to the path pa. Each AddArc uses the radius value as the
    ''' width and height of its ellipse. For example, with Left the two right corners use 1 and
    ''' become almost square, while the left corners keep 6.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As System.Drawing.Drawing2D.GraphicsPath)
        Dim RadiusTopLeft As Integer = 6
        Dim RadiusTopRight As Integer = 6
        Dim RadiusBottomLeft As Integer = 6
        Dim RadiusBottomRight As Integer = 6

        Select Case _grouppos

            Case e_groupPos.Left
                RadiusTopRight = 1
                RadiusBottomRight = 1

            Case e_groupPos.Center
                RadiusTopLeft = 1
                RadiusBottomLeft = 1
                RadiusTopRight = 1
                RadiusBottomRight = 1

            Case e_groupPos.Right
                RadiusTopLeft = 1
                RadiusBottomLeft = 1

            Case e_groupPos.Top
                RadiusBottomLeft = 1
                RadiusBottomRight = 1

            Case e_groupPos.Bottom
                RadiusTopLeft = 1
                RadiusTopRight = 1

        End Select

        ' The arcs run clockwise: top-left from 180 degrees, top-right from 270, bottom-right from
        ' 0, bottom-left from 90. CloseFigure then joins the last arc back to the first.
        pa.AddArc(re.X, re.Y, RadiusTopLeft, RadiusTopLeft, 180, 90)                            '1
        pa.AddArc(re.Right - RadiusTopRight, re.Y, RadiusTopRight, RadiusTopRight, 270, 90)     '2
        pa.AddArc(re.Right - RadiusBottomRight, re.Bottom - RadiusBottomRight, RadiusBottomRight, RadiusBottomRight, 0, 90)  '4
        pa.AddArc(re.X, re.Bottom - RadiusBottomLeft, RadiusBottomLeft, RadiusBottomLeft, 90, 90)
        pa.CloseFigure()
    End Sub

#End Region

#Region "Movable Form"

    ''' <summary>
    ''' Starts a drag from the title label. e.Location is in label coordinates, and the label moves
    ''' together with the form.
    ''' </summary>
    Private Sub pnlTitleBar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitleLabel.MouseDown
        mDragging = True ' set dragging flag to TRUE as soon as the mouse is pressed. 
        mMousePos = e.Location
    End Sub

    ''' <summary>
    ''' Because the label moves with the form, the mouse offset from the stored grab point is the
    ''' distance to move. For example, grabbing at (10,5) and then reading (14,3) moves the form by
    ''' +4,-2, which puts the grab point back under the cursor.
    ''' </summary>
    Private Sub pnlTitleBar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitleLabel.MouseMove
        If mDragging Then 'only move the controlbox if dragging flag is TRUE
            Dim cpt As Point = Me.Location ' get the current location of the controlbox
            cpt.X += e.X - mMousePos.X ' compute the distance that the mouse has moved along the "X" axis
            cpt.Y += e.Y - mMousePos.Y ' compute the distance that the mouse has moved along the "Y" axis
            Me.Location = cpt ' set the controlbox location to the coordintates of the mouse
        End If
    End Sub

    Private Sub pnlTitleBar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TitleLabel.MouseUp
        mDragging = False
    End Sub

#End Region

    Private Sub FrmDjelatnici_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    ''' <summary>
    ''' Return and Tab both move focus to the next control in tab order, wrapping at the end, and
    ''' the key itself is suppressed. Any other key hides PorukaToolTip on the form.
    ''' </summary>
    Private Sub frmDjelatnici_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
            e.SuppressKeyPress = True
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Else
            Dim ctl As Control
            ctl = DirectCast(sender, Control)
            PorukaToolTip.Hide(ctl)
        End If
    End Sub

    ''' <summary>
    ''' One-shot handler: it detaches itself from the control's Click and LostFocus and hides the
    ''' message tooltip. The Validating handlers that show an error attach it.
    ''' </summary>
    Private Sub PorukeToolTip_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        Dim ctl As Control
        ctl = DirectCast(sender, Control)
        RemoveHandler ctl.Click, AddressOf PorukeToolTip_GotFocus
        RemoveHandler ctl.LostFocus, AddressOf PorukeToolTip_GotFocus
        PorukaToolTip.Hide(ctl)
    End Sub

    ''' <summary>
    ''' Offers to save only when tblAppUsers has pending changes and all six required fields are
    ''' non-empty. Choosing OK runs the same save routine as the save button, so that routine's
    ''' _cancel gate and error checks apply here too.
    ''' </summary>
    Private Sub frmDjelatnici_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim objDataSet2 As System.Data.DataTable
        ' GetChanges returns Nothing when nothing changed since the AcceptChanges call in Load, so
        ' closing without edits asks nothing.
        objDataSet2 = VELLELOR_DatabaseDataSet.tblAppUsers.GetChanges
        If objDataSet2 Is Nothing Then Exit Sub
        If ImeTextBox.TextLength > 0 And PrezimeTextBox.TextLength > 0 And UsernameTextBox.TextLength > 0 And PasswordTextBox.TextLength > 0 And ComboBox1.Text.Length > 0 And UserGroupComboBox.Text.Length > 0 Then
            Dim promjene As Integer = MsgBox(My.Resources.Jezik.Pohranjivanje, vbOKCancel)
            If promjene = vbOK Then
                Call navKorisniciSave_Click(Me, System.EventArgs.Empty)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Translates every caption and tooltip, fills the data, and then either limits the form to the
    ''' logged-in user's own record or builds the contact-owner list that decides whether a user can
    ''' be deleted.
    ''' </summary>
    Private Sub frmDjelatnici_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ImeLabel.Text = My.Resources.Jezik.Ime & "*"
        ID_DjelatnikLabel.Text = My.Resources.Jezik.ID
        ' After translation the ID caption may be longer than before, so the box is pushed 5
        ' pixels to the right of the label whenever the two would overlap.
        If ID_DjelatnikTextBox.Left < ID_DjelatnikLabel.Right Then
            ID_DjelatnikTextBox.Left = ID_DjelatnikLabel.Right + 5
        End If
        PrezimeLabel.Text = My.Resources.Jezik.Prezime & "*"
        EmailBuisnessLabel.Text = My.Resources.Jezik.email
        JezikLabel.Text = My.Resources.Jezik.cf
        ID_UserGroupLabel.Text = My.Resources.Jezik.UserGroup & "*"
        PasswordLabel.Text = My.Resources.Jezik.Zaporka & "*"
        UsernameLabel.Text = My.Resources.Jezik.KorisnickoIme & "*"
        PotvrdaPassLabel.Text = My.Resources.Jezik.PotvrdaPass
        TelefonLabel.Text = My.Resources.Jezik.Telefon
        GSMLabel.Text = My.Resources.Jezik.Mobitel

        ToolStripLabel1.Text = My.Resources.Jezik.AdministracijaKorisnika

        Button1.Text = My.Resources.Jezik.ZaporkaPromjena
        AktivanCheckBox.Text = My.Resources.Jezik.Aktivna
        gbxIme.Text = My.Resources.Jezik.OsnovniPodaci
        gbxPass.Text = My.Resources.Jezik.PodaciPristupaAplikaciji

        ToolTip.SetToolTip(ImeTextBox, My.Resources.Jezik.ToolTipIme)
        ToolTip.SetToolTip(PrezimeTextBox, My.Resources.Jezik.ToolTipPrezime)
        ToolTip.SetToolTip(EmailBuisnessTextBox, My.Resources.Jezik.ToolTipemailDjelatnika)
        ToolTip.SetToolTip(ComboBox1, My.Resources.Jezik.ToolTipJezik)
        ToolTip.SetToolTip(UserGroupComboBox, My.Resources.Jezik.ToolTipUserGroup)
        ToolTip.SetToolTip(PasswordTextBox, My.Resources.Jezik.ToolTipZaporka)
        ToolTip.SetToolTip(UsernameTextBox, My.Resources.Jezik.ToolTipKorisnickoIme)
        ToolTip.SetToolTip(PotvrdaPassTextBox, My.Resources.Jezik.ToolTipPotvrdaPass)

        navKorisniciDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        navKorisniciMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        navKorisniciMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        navKorisniciMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        navKorisniciMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        navKorisniciAddNew.ToolTipText = My.Resources.Jezik.ToolTipDodaj

        navKorisniciPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        navKorisniciCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        ToolStripButton2.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        ToolStripButton1.ToolTipText = My.Resources.Jezik.ToolTipZatvori


        ' Holds the single table KontaktiDjelatnik, a list of distinct PratiDjelatnikID values
        ' that bsKontakti exposes and KorisnikONOFF searches.
        Dim dtaSet As New System.Data.DataSet

        ' The groups come first: Mono cannot show a user's group before the group list holds it.
        adpUserGroups.Fill(VELLELOR_DatabaseDataSet.tblUserGroups)
        adpAppUsers.Fill(VELLELOR_DatabaseDataSet.tblAppUsers)
        ComboBox1.DataSource = My.Settings.Jezik
        ' The list holds plain names, which SelectedItem and Text carry; Mono cannot set a
        ' SelectedValue on such a list.
        ComboBox1.DataBindings("SelectedValue").ControlUpdateMode = ControlUpdateMode.Never
        ' Marks the freshly loaded rows as unchanged, so any change the data binding makes while
        ' the form loads is not later reported by GetChanges in FormClosing.
        VELLELOR_DatabaseDataSet.tblAppUsers.AcceptChanges()

        Dim dataRd As System.Data.DataRowView = bsAppUsers.Current
        ' The restricted branch is taken when the application is not multi-user, or when the user
        ' is neither in group id 1 nor in the group named "Super administrator". In that case the
        ' admin-only controls are hidden and bsAppUsers is filtered to the user's own ID.
        If frmPocetna.MultiUser = False Or (CDbl(frmPocetna.m_IDUserGroup) <> 1 And frmPocetna.UserGroup <> "Super administrator") Then
            AktivanCheckBox.Visible = False
            ID_UserGroupLabel.Visible = False
            UserGroupComboBox.Visible = False
            navKorisniciAddNew.Visible = False
            navKorisniciDelete.Visible = False
            bsAppUsers.Filter = "ID_Djelatnik = " & frmPocetna.m_UserID
        Else
            ' When the main form already holds contacts, the distinct owner IDs come from that
            ' in-memory table. Otherwise the same column is built by hand and filled from the
            ' database.
            If My.Forms.frmPocetna.VELLELOR_DatabaseDataSet.tblKontakti.Count > 0 Then
                Dim objDistinct As New DataSetDistinct(dtaSet)
                Dim dtaTable As DataTable = objDistinct.SelectDistinct("KontaktiDjelatnik", My.Forms.frmPocetna.VELLELOR_DatabaseDataSet.tblKontakti, "PratiDjelatnikID")
                bsKontakti.DataSource = dtaSet
                bsKontakti.DataMember = "KontaktiDjelatnik"
            Else
                dtaSet.Tables.Add("KontaktiDjelatnik")
                dtaSet.Tables(0).Columns.Add("PratiDjelatnikID", Type.GetType("System.Int64"))
                bsKontakti.DataSource = dtaSet
                bsKontakti.DataMember = "KontaktiDjelatnik"
                Using dbConn As New SqlConnection(My.Settings.VELLELOR_DatabaseConnectionString)
                    Dim dbComm As SqlCommand = dbConn.CreateCommand
                    dbConn.Open()
                    dbComm.Connection = dbConn

                    dbComm.CommandText = "SELECT DISTINCT PratiDjelatnikID FROM tblKontakti"
                    dbComm.CommandType = CommandType.Text
                    ' EndExecuteReader waits for the reader to be ready, so this query finishes
                    ' before Load continues, just as a direct ExecuteReader call would.
                    Dim [async] As IAsyncResult = dbComm.BeginExecuteReader()

                    Using dr As SqlDataReader = dbComm.EndExecuteReader([async])
                        While dr.Read()
                            ' Each AddNew on bsKontakti appends a row to KontaktiDjelatnik, and
                            ' column 0 of that row is PratiDjelatnikID.
                            Dim dataRv As DataRowView = bsKontakti.AddNew()
                            dataRv.Item(0) = dr.GetValue(0)
                        End While
                    End Using
                End Using

            End If
            KorisnikONOFF(True)
        End If
        ' These handlers are attached only after filling and binding, so the position and
        ' selection changes raised during loading do not run them.
        AddHandler bsAppUsers.PositionChanged, AddressOf bsAppUsers_PositionChanged
        AddHandler ComboBox1.SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
        ' When ProvjeraAdministratora returns False, Panel1 is hidden and the minimum size shrinks
        ' to Panel2's width plus 15 pixels.
        If ProvjeraAdministratora() = False Then
            Me.MinimumSize = New System.Drawing.Size(Panel2.Width + 15, 390)
            Panel1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows a message and image on the main form's status strip through its default instance, not
    ''' on the strip passed to this form's constructor.
    ''' </summary>
    Private Sub Poruka(ByVal Tekst As String, ByVal Slika As Image)

        Dim myParent As frmPocetna = My.Forms.frmPocetna
        myParent.PorukaStrip(Tekst, Slika)

    End Sub

    ''' <summary>
    ''' Hooks the main form's status-strip handler to direct child controls whose type is exactly
    ''' TextBox, Button, ComboBox or CheckBox. Subclasses of these types do not match.
    ''' </summary>
    Sub ToolTipoviStatusStrip()
        Dim myParent As frmPocetna = My.Forms.frmPocetna
        Dim ctl As Control
        For Each ctl In Me.Controls
            If ctl.GetType.Equals(GetType(TextBox)) Or
               ctl.GetType.Equals(GetType(Button)) Or
               ctl.GetType.Equals(GetType(ComboBox)) Or
               ctl.GetType.Equals(GetType(CheckBox)) Then
                AddHandler ctl.GotFocus, AddressOf myParent.StatusStrip1_GotFocus

            End If
        Next
    End Sub

    Private ReadOnly Property bsAppUsersCurrent() As DataRowView
        Get
            Return CType(bsAppUsers.Current, DataRowView)
        End Get
    End Property
    ''' <summary>
    ''' Runs when the user moves to another row. The row it lands on already has a stored password,
    ''' so _pass is set to True and the error icons left from the previous row are cleared.
    ''' </summary>
    Private Sub bsAppUsers_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ProvjeraPopunjenosti()
        Button1.Show()
        ImeTextBox.Focus()
        _pass = True
        Dim ctl As Control
        ' Copies: Mono's ErrorProvider adds an icon control beside each control it is given.
        For Each ctl In Me.gbxIme.Controls.OfType(Of Control)().ToList()
            ErrorProvider.SetError(ctl, "")
        Next
        Dim ctll As Control
        For Each ctll In gbxPass.Controls.OfType(Of Control)().ToList()
            ErrorProvider.SetError(ctll, "")
        Next
    End Sub

    ''' <summary>
    ''' Writes the chosen language straight into the current row's Jezik column. Load sets the
    ''' SelectedValue binding so that it never updates this combo box, so the combo's selection and
    ''' the column are kept in step here and in AddNew.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rw As DataRowView = CType(bsAppUsers.Current, DataRowView)
        rw.Item("Jezik") = ComboBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Shared check for a text field. It trims spaces, rejects an empty value, and when Duplikat is
    ''' True rejects a value that bsAppUsers.Find locates in the column Polje of a different row. It
    ''' returns e.Cancel. For example, "ana1" found at position 2 while the user edits position 4 is
    ''' a duplicate; found at position 4, it is the row itself and is accepted.
    ''' </summary>
    Private Function Poruka(ByVal sender As System.Windows.Forms.TextBox, ByVal Duplikat As Boolean, ByVal Polje As String, ByVal PorukaPrazno As String, ByVal PorukaDuplikat As String, ByVal e As System.ComponentModel.CancelEventArgs) As Boolean

        sender.Text = sender.Text.Trim(" ")
        If sender.Text = "" Then
            e.Cancel = True
            ErrorProvider.SetError(sender, PorukaPrazno)
            KorisnikONOFF(False)
        ElseIf Duplikat = True Then
            Dim pos As Integer
            pos = bsAppUsers.Find(Polje, sender.Text)
            If pos >= 0 And pos <> bsAppUsers.Position Then
                e.Cancel = True
                ErrorProvider.SetError(sender, PorukaDuplikat)
                KorisnikONOFF(False)
            Else
                ErrorProvider.SetError(sender, "")
                ProvjeraPopunjenosti()
            End If
        Else
            ErrorProvider.SetError(sender, "")
            ProvjeraPopunjenosti()
        End If
        Return e.Cancel

    End Function

    ''' <summary>
    ''' The username is stored lowercase. It must have at least 4 characters, must not be the start
    ''' of the first or last name, and must not be used by another row. For example, "mark" fails
    ''' against the first name "Marko".
    ''' </summary>
    Private Sub UsernameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UsernameTextBox.Validating

        UsernameTextBox.Text = UsernameTextBox.Text.ToLower.Trim(" ")
        If UsernameTextBox.TextLength < 4 Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.KorisnickoIme_kratko)
            e.Cancel = True
        ElseIf ImeTextBox.Text.ToLower.StartsWith(UsernameTextBox.Text.ToLower) Or PrezimeTextBox.Text.ToLower.StartsWith(UsernameTextBox.Text.ToLower) Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.KorisnickoIme_ImePrezime)
            e.Cancel = True
            ' Blanks the Username column of the current row, so the rejected name is not kept in
            ' the row.
            CurrentDjelatnik.Item("Username") = ""
        Else
            Poruka(sender, True, "Username", "" & My.Resources.Jezik.Polje & " '" & My.Resources.Jezik.KorisnickoIme & "' " & My.Resources.Jezik.ToolTipPrazno, My.Resources.Jezik.KorisnickoIme & " '" & UsernameTextBox.Text & "' " & My.Resources.Jezik.KorisnickoIme_koristeno, e)
        End If


    End Sub

    ''' <summary>
    ''' The IIf guards are needed because every string starts with an empty string. Without them, an
    ''' empty password or username would make every first name fail this check.
    ''' </summary>
    Private Sub ImeTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ImeTextBox.Validating
        If IIf(PasswordTextBox.TextLength > 0, ImeTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower), False) Or IIf(UsernameTextBox.TextLength > 0, ImeTextBox.Text.ToLower.StartsWith(UsernameTextBox.Text.ToLower), False) Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_imePrezime)
            e.Cancel = True
        Else
            Poruka(sender, False, "Ime", "" & My.Resources.Jezik.Polje & " '" & My.Resources.Jezik.Ime & "' " & My.Resources.Jezik.ToolTipPrazno, "", e)
        End If

    End Sub

    Private Sub PrezimeTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PrezimeTextBox.Validating
        If IIf(PasswordTextBox.TextLength > 0, PrezimeTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower), False) Or IIf(UsernameTextBox.TextLength > 0, PrezimeTextBox.Text.ToLower.StartsWith(UsernameTextBox.Text.ToLower), False) Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_imePrezime)
            e.Cancel = True
        Else
            Poruka(sender, False, "Prezime", "" & My.Resources.Jezik.Polje & " '" & My.Resources.Jezik.Prezime & "' " & My.Resources.Jezik.ToolTipPrazno, "", e)
        End If

    End Sub

    ''' <summary>
    ''' Entering the box wipes its content. The box can hold the stored hash, and the user must type
    ''' a new plain password.
    ''' </summary>
    Private Sub PasswordTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordTextBox.Enter
        PasswordTextBox.Text = Nothing
    End Sub
    ''' <summary>
    ''' Hashes the password in the same way as PotvrdaPassTextBox_Validating: lowercased and
    ''' trimmed, then EncryptSHA, then EncryptMD5. This lets bsAppUsers.Find compare the typed
    ''' password with the hashes stored in the Password column.
    ''' </summary>
    Private Function strpass() As String
        Return oEncrypt.EncryptMD5(oEncrypt.EncryptSHA(Trim(PasswordTextBox.Text.ToString.ToLower)))
    End Function

    ''' <summary>
    ''' Checks run in this order: length at least 4, not a prefix of the first name, last name or
    ''' username, and no other row already storing the same hash. Only then does Poruka check the
    ''' field for empty and duplicate values. Even on success _pass stays False, because the
    ''' password still needs confirming.
    ''' </summary>
    Private Sub PasswordTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PasswordTextBox.Validating
        ' The lookup runs before the length check, and its result is used only by the third test.
        Dim pos As Integer = bsAppUsers.Find("Password", strpass())
        If PasswordTextBox.TextLength < 4 Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_kratka)
            e.Cancel = True
            _pass = False
        ElseIf ImeTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower) Or PrezimeTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower) Or UsernameTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower) Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_imePrezime)
            e.Cancel = True
            PasswordTextBox.SelectAll()
            _pass = False

        ElseIf pos > -1 And pos <> bsAppUsers.Position Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_postoji)
            e.Cancel = True
            PasswordTextBox.Focus()
            PasswordTextBox.SelectAll()
            PotvrdaPassTextBox.Text = Nothing

            KorisnikONOFF(0)
            _pass = 0
        Else
            If Poruka(sender, True, "Password", "" & My.Resources.Jezik.Polje & " '" & My.Resources.Jezik.Zaporka & "' " & My.Resources.Jezik.ToolTipPrazno, My.Resources.Jezik.Zaporka_postoji, e) Then
                PasswordTextBox.SelectAll()
                PotvrdaPassTextBox.Text = Nothing
                _pass = False
            Else
                ' On success the confirmation box is emptied and focused, so the user has to type
                ' the password a second time.
                PotvrdaPassTextBox.Text = Nothing
                _pass = False
                PotvrdaPassTextBox.Focus()

            End If
        End If


    End Sub

    ''' <summary>
    ''' The confirmation matches when it equals the password, ignoring case. On a match the plain
    ''' text in PasswordTextBox is replaced by its hash, which is the value that gets saved. A
    ''' mismatch clears the box and disables the navigator but does not cancel, so focus can still
    ''' leave the box.
    ''' </summary>
    Private Sub PotvrdaPassTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PotvrdaPassTextBox.Validating

        If PotvrdaPassTextBox.Text <> "" And PasswordTextBox.Text.ToString.ToLower = PotvrdaPassTextBox.Text.ToString.ToLower Then
            PasswordTextBox.Text = oEncrypt.EncryptMD5(oEncrypt.EncryptSHA(Trim(PasswordTextBox.Text.ToString.ToLower)))
            PotvrdaPassTextBox.Text = Nothing
            ImeTextBox.Focus()
            Button1.Show()

            ' This check runs before _pass is set to 1 at the end of this branch, so it still sees
            ' the value that the password step left.
            ProvjeraPopunjenosti()

            ErrorProvider.SetError(sender, "")
            _pass = 1
        Else
            PotvrdaPassTextBox.Text = Nothing
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_krivo)
            AddHandler PasswordTextBox.Click, AddressOf PorukeToolTip_GotFocus
            AddHandler PasswordTextBox.LostFocus, AddressOf PorukeToolTip_GotFocus
            KorisnikONOFF(0)
            _pass = 0
        End If
    End Sub

    ''' <summary>
    ''' No-op when there are no rows. Otherwise it counts the record as complete when the first
    ''' name, last name, username, language and group are non-empty and _pass is True. A complete
    ''' record calls Zavrsi and enables the navigator; an incomplete one disables it.
    ''' </summary>
    Private Sub ProvjeraPopunjenosti()

        If bsAppUsers.Count = 0 Then
            Exit Sub
        End If

        If ImeTextBox.TextLength > 0 And PrezimeTextBox.TextLength > 0 And UsernameTextBox.TextLength > 0 And _pass And ComboBox1.Text.Length > 0 And UserGroupComboBox.Text.Length > 0 Then
            Zavrsi(Me, bsAppUsers)
            KorisnikONOFF(1)
        Else
            KorisnikONOFF(0)
        End If
    End Sub

    ''' <summary>
    ''' The row under edit. Its column 0 is compared with the logged-in user's ID in
    ''' ProvjeraAdministratora.
    ''' </summary>
    Public ReadOnly Property CurrentDjelatnik() As DataRowView
        Get
            Return CType(bsAppUsers.Current, DataRowView)
        End Get
    End Property

    ''' <summary>
    ''' Counts active users in group 1. It returns True when there is more than one and the current
    ''' row is not the logged-in user, or when the current row is inactive. For example, with a
    ''' single active group-1 user and Aktivan checked it returns False.
    ''' </summary>
    Private Function ProvjeraAdministratora() As Boolean

        Dim bsAppDjel As New BindingSource(Me.components)

        bsAppDjel.DataMember = "tblAppUsers"
        bsAppDjel.DataSource = VELLELOR_DatabaseDataSet
        bsAppDjel.Filter = "ID_UserGroup = 1 AND Aktivan = True"
        ' And evaluates both sides, so the comparison with the current row runs even when the
        ' count is 1.
        If (bsAppDjel.Count > 1 And My.Settings.UserID <> Me.CurrentDjelatnik(0)) Then
            Return True
        ElseIf Me.AktivanCheckBox.Checked = False Then
            Return True
        Else
            Return False


        End If

    End Function

    ''' <summary>
    ''' Runs before every navigator command except delete. A record with all required fields filled
    ''' leaves _cancel unchanged. Otherwise the user is asked: No sets _cancel to False and stops
    ''' the command. Yes cancels the edit.
    ''' </summary>
    Private Sub KorisniciCancleEdit()
        Potvrdi(Me)
        Dim odgo As Integer
        If ImeTextBox.TextLength > 0 And PrezimeTextBox.TextLength > 0 And UsernameTextBox.TextLength > 0 And _pass And ComboBox1.Text.Length > 0 And UserGroupComboBox.Text.Length > 0 Then
        Else
           odgo = MsgBox(My.Resources.Jezik.ObavezniNo, vbYesNo)

        If odgo = vbYes Then
            Dim pocetakcnt As Integer = bsAppUsers.Count
            ' CancelEdit drops a row that was just added, so the count falls, for example from 5
            ' to 4. In that case _cancel is set to False, which stops the command the user
            ' clicked; when the count stays the same, the command goes ahead.
            bsAppUsers.CancelEdit()
            If pocetakcnt > bsAppUsers.Count Then
                _cancel = False
            Else
                _cancel = True
            End If
            ImeTextBox.Focus()
            _pass = 1
        Else
            _cancel = False
        End If
       End If
    End Sub

    ''' <summary>
    ''' False disables the whole navigator. True enables it and then sets which row actions are
    ''' allowed, based on the current user group and on whether the user owns contacts.
    ''' </summary>
    Private Sub KorisnikONOFF(ByVal Upali As Boolean)
        If Upali = True Then
            navKorisnici.Enabled = True
            ' At group index 0, ProvjeraAdministratora decides whether delete and the group combo
            ' box are enabled. The Aktivan checkbox follows that decision only while it is
            ' checked, so an unchecked checkbox stays editable.
            If UserGroupComboBox.SelectedIndex = 0 Then
                navKorisniciDelete.Enabled = ProvjeraAdministratora()
                UserGroupComboBox.Enabled = navKorisniciDelete.Enabled
                If AktivanCheckBox.Checked = True Then
                    AktivanCheckBox.Enabled = navKorisniciDelete.Enabled
                End If

            Else
                UserGroupComboBox.Enabled = 1
                AktivanCheckBox.Enabled = 1

                ' A user whose ID appears among the contact owners cannot be deleted. When
                ' bsKontakti has no rows, delete keeps whatever state it had before.
                If bsKontakti.Count > 0 Then
                    If bsKontakti.Find("PratiDjelatnikID", ID_DjelatnikTextBox.Text) > -1 Then
                        navKorisniciDelete.Enabled = 0
                    Else
                        navKorisniciDelete.Enabled = 1
                    End If
                End If
            End If

        Else
            navKorisnici.Enabled = False
        End If

    End Sub

    Private Sub UserGroupComboBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UserGroupComboBox.Validating
        ProvjeraPopunjenosti()
    End Sub

    Private Sub ComboBox1_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox1.Validating

        ProvjeraPopunjenosti()
    End Sub

    ''' <summary>
    ''' Starts a password change. The navigator is disabled and _pass cleared until the new password
    ''' is confirmed, and focusing the box runs the Enter handler, which clears the box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        KorisnikONOFF(0)
        Button1.Hide()
        _pass = 0
        PasswordTextBox.SelectAll()
        PasswordTextBox.Focus()
    End Sub

    Private Sub EmailBuisnessTextBox_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EmailBuisnessTextBox.Validating
        Dim reg As Regex
        Dim regMatch As System.Text.RegularExpressions.Match

        EmailBuisnessTextBox.Text = EmailBuisnessTextBox.Text.Trim(" ")

        reg = New Regex("^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,}|[0-9]{1,3})(\]?)$")
        regMatch = reg.Match(EmailBuisnessTextBox.Text)

        If EmailBuisnessTextBox.Text <> "" Then
            If Not regMatch.Success Then
                Poruka(My.Resources.Jezik.EmailKrivo, My.Resources.Error1)
                e.Cancel = True
                EmailBuisnessTextBox.SelectAll()
                AddHandler EmailBuisnessTextBox.Click, AddressOf PorukeToolTip_GotFocus
                AddHandler EmailBuisnessTextBox.LostFocus, AddressOf PorukeToolTip_GotFocus

            End If

        End If
    End Sub

    ''' <summary>
    ''' Delete is left out, so its Click handler does not go through KorisniciCancleEdit.
    ''' </summary>
    Private Sub navKorisnici_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles navKorisnici.ItemClicked
        If e.ClickedItem.Name = navKorisniciDelete.Name Then
            Exit Sub

        Else
            Call KorisniciCancleEdit()

        End If
    End Sub


#Region "snimanje"
    ''' <summary>
    ''' Saves only if the fields are filled and no control in either group box shows an error;
    ''' otherwise it returns without a message. Password presence is checked by text length here,
    ''' not by _pass. Any exception from EndEdit, the adapter update or the file write is shown in a
    ''' message box.
    ''' </summary>
    Private Sub navKorisniciSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If _cancel = True Then
            Try
                Potvrdi(Me)
                If ImeTextBox.TextLength > 0 And PrezimeTextBox.TextLength > 0 And UsernameTextBox.TextLength > 0 And PasswordTextBox.TextLength > 0 And ComboBox1.Text.Length > 0 And UserGroupComboBox.Text.Length > 0 Then
                    Dim ctl As Control
                    ' Copies: Mono's ErrorProvider adds an icon control beside each control it is asked about.
                    For Each ctl In gbxIme.Controls.OfType(Of Control)().ToList()
                        If ErrorProvider.GetError(ctl) <> "" Then
                            ' Exit Sub inside Try leaves the method straight away, so the _cancel
                            ' reset after the Try block is skipped on this path.
                            Exit Sub
                        End If
                    Next
                    Dim ctlPass As Control
                    For Each ctlPass In gbxPass.Controls.OfType(Of Control)().ToList()
                        If ErrorProvider.GetError(ctlPass) <> "" Then
                            Exit Sub
                        End If
                    Next
                    bsAppUsers.EndEdit()
                    adpAppUsers.Update(Me.VELLELOR_DatabaseDataSet.tblAppUsers)
                    ' Writes the whole user table to a file named by a relative path, which is
                    ' resolved against the process's current directory.
                    VELLELOR_DatabaseDataSet.tblAppUsers.WriteXml("APPUser.xml")
                End If

            Catch ex As System.Exception
                MsgBox(ex.Message)

            End Try
        End If
        _cancel = True

    End Sub
#End Region

    ''' <summary>
    ''' Removes the row only from the binding source. The database changes when the save routine
    ''' sends the table through the adapter.
    ''' </summary>
    Private Sub navKorisniciDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKorisniciDelete.Click
        If _cancel = True Then
            If MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                bsAppUsers.RemoveCurrent()
            End If
        End If
        _cancel = True
    End Sub

    ''' <summary>
    ''' The PositionChanged handler is detached while the row is added. Otherwise its reset would
    ''' set _pass to True and clear errors on a row that has no password yet. It is attached again
    ''' after the Try block, so an exception does not leave it detached.
    ''' </summary>
    Private Sub navKorisniciAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKorisniciAddNew.Click
        If _cancel = True Then
            RemoveHandler bsAppUsers.PositionChanged, AddressOf bsAppUsers_PositionChanged

            Try
                bsAppUsers.AddNew()
                Dim dataRd As System.Data.DataRowView = bsAppUsers.Current
                ' New rows default to the language in settings, group index 1 and active. With
                ' _pass set to False and the navigator disabled, the user must enter and confirm a
                ' password before navigating or deleting.
                ComboBox1.SelectedItem = My.Settings.Language
                dataRd.Item("Jezik") = My.Settings.Language
                UserGroupComboBox.SelectedIndex = 1
                dataRd.Item("Aktivan") = True
                AktivanCheckBox.CheckState = CheckState.Checked
                Button1.Hide()
                _pass = 0

                KorisnikONOFF(0)
            Catch ex As System.Exception
                MsgBox(ex.Message)
            End Try
            AddHandler bsAppUsers.PositionChanged, AddressOf bsAppUsers_PositionChanged
        End If
        _cancel = True

    End Sub

    Private Sub navKorisniciMovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKorisniciMovePrevious.Click
        If _cancel = True Then
            bsAppUsers.MovePrevious()
        End If
        _cancel = True
    End Sub

    Private Sub navKorisniciMoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKorisniciMoveFirst.Click

        If _cancel = True Then
            bsAppUsers.MoveFirst()
        End If
        _cancel = True
    End Sub

    Private Sub navKorisniciMoveNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKorisniciMoveNext.Click

        If _cancel = True Then
            bsAppUsers.MoveNext()
        End If
        _cancel = True
    End Sub

    Private Sub navKorisniciMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles navKorisniciMoveLast.Click
        If _cancel = True Then
            bsAppUsers.MoveLast()
        End If
        _cancel = True
    End Sub

    Private Sub gbxIme_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbxIme.Enter

    End Sub

    ''' <summary>
    ''' Clears the text this form put on the shared status strip, then closes the form, which raises
    ''' FormClosing and its save prompt.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        statuss.Items("PorukaStripLabel").Text = ""
        Me.Close()
    End Sub
End Class
