Imports System.Data.SqlClient
Imports Kontrole
Imports System.Runtime.InteropServices

Partial Public Class frmInstAdmin
#Region " Declarations "
    ''' <summary>
    ''' Chooses which corners DrawArc rounds. DrawArc reads it from _grouppos. With None, which is
    ''' the default, no case matches and all four corners keep the 6-pixel arc.
    ''' </summary>
    Public Enum e_groupPos
        None = 0
        Left = 1
        Center = 2
        Right = 3
        Top = 4
        Bottom = 5
    End Enum

    Public Structure ConvertPOINTAPI
        Public xy As Long
    End Structure

    Public Structure POINTAPI
        Public X As Integer
        Public Y As Integer
    End Structure

    ''' <summary>
    ''' Drag state for moving the form by ToolStrip1. MouseDown sets it, MouseMove reads it and
    ''' MouseUp clears it. mMousePos holds the grab point in ToolStrip coordinates.
    ''' </summary>
    Private mDragging As Boolean
    Private mMousePos As Point
    ''' <summary>
    ''' Window class style bit that CreateParams ORs in, so Windows draws a drop shadow under the
    ''' form.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = 131072
    Private _grouppos As e_groupPos
    Private Const WM_LBUTTONUP As Integer = 514
    Private Const WM_SYSCOMMAND As Integer = 274
    Private Const MOUSE_MOVE As Integer = 61458
    Private Const HTCAPTION As Integer = 2
    Private Const WM_NCLBUTTONDOWN As Integer = 161
    Private Const GW_HWNDFIRST As Integer = 0
    Private m_win As IWin32Window
    ''' <summary>
    ''' The save handler runs its body only while this is True, and it sets the flag back to True at
    ''' the end of every click.
    ''' </summary>
    Private _cancel As Boolean = True
    ''' <summary>
    ''' Becomes True only when the confirmation box matches the password. ProvjeraPopunjenosti will
    ''' not commit the row while it is False, and every path in PasswordTextBox_Validating sets it
    ''' back to False.
    ''' </summary>
    Private _pass As Boolean = False

    Public Declare Function Sendmessage Lib "User32" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Long
    Public Declare Sub GetCursorPos Lib "User32" (ByVal lpPoint As POINTAPI)
    Private Declare Function releaseCapture Lib "user32" () As Long
    Private Declare Function SetWindowText Lib "User32" (ByVal hwnd As IntPtr, ByVal lpString As String) As Long
    <DllImport("user32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Private Shared Function GetWindow(ByVal hwnd As IntPtr, ByVal wCmd As Integer) As IntPtr
    End Function

    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Tooltip status"
    Private WithEvents statuss As StatusStrip
    ''' <summary>
    ''' Attaches statuss_GotFocus to the direct children of the form and of the two group boxes.
    ''' Controls nested deeper than one level are not wired.
    ''' </summary>
    Sub ToolTipoviStatusStrip22()
        Dim myControl As Control 'for name of control
        For Each myControl In Me.Controls
            AddHandler myControl.GotFocus, AddressOf Me.statuss_GotFocus
        Next myControl
        For Each myControl In gbxIme.Controls
            AddHandler myControl.GotFocus, AddressOf Me.statuss_GotFocus
        Next myControl
        For Each myControl In gbxPass.Controls
            AddHandler myControl.GotFocus, AddressOf Me.statuss_GotFocus
        Next myControl
    End Sub
    ''' <summary>
    ''' The Information icon is set for every sender. Only controls that are not date pickers,
    ''' ComboBoxExt or tab pages copy their ToolTip text into PorukaStripLabel; for those three
    ''' types the label keeps its previous text.
    ''' </summary>
    Private Sub statuss_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles statuss.GotFocus
        Dim txtName As Control = sender
        statuss.Items("PorukaStripLabel").Image = My.Resources.Information

        If sender.GetType().Equals(GetType(Date1TimePickerEx)) Then
            Dim dt As Date1TimePickerEx = sender
        ElseIf sender.GetType().Equals(GetType(ComboBoxExt)) Then
            Dim cb As ComboBoxExt = sender
        ElseIf sender.GetType().Equals(GetType(TabPage)) Then
            Dim tp As TabPage = sender
        Else 'Normalni ostali Controli
            statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(txtName)
        End If
    End Sub
#End Region

#Region "Shadow"
    Public Shared Function DropShadowSupported() As Boolean
        'Konfiguracija mora biti WinXP ili noviji ali BOZE tko bi još imao 2000
        'Windows 2000 = 5.00 (NT 5.0)
        'Windows XP = 5.01 (NT 5.1)
        'Windows 2003 Server = 5.02 (NT 5.2)
        Dim os As OperatingSystem = Environment.OSVersion
        Return os.Platform = PlatformID.Win32NT And os.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0
    End Function

    ''' <summary>
    ''' Windows reads CreateParams when the window handle is created, so the shadow bit takes effect
    ''' from creation onward.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            If DropShadowSupported() Then
                cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            End If
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Paints a bevel with semi-transparent (alpha 100) white on the top and left and black on the
    ''' right and bottom. An opaque 1-pixel black rectangle traces the outermost edge. All sizes
    ''' come from the form's Width and Height.
    ''' </summary>
    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Using pBijela As New Pen(Color.FromArgb(100, Color.White), 2), pSjena As New Pen(Color.FromArgb(100, Color.Black), 2), pRub As New Pen(Color.FromArgb(0, 0, 0), 1)
            e.Graphics.DrawLine(pBijela, 1, 1, Me.Width - 1, 1) 'bijela gornja
            e.Graphics.DrawLine(pSjena, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1) 'sjena desna
            e.Graphics.DrawLine(pSjena, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1) 'svjena donja
            e.Graphics.DrawLine(pBijela, 1, Me.Height - 1, 1, 1) 'bijela lijeva

            e.Graphics.DrawRectangle(pRub, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using

    End Sub

    ''' <summary>
    ''' Appends one closed rounded rectangle to pa. a, c, d and b are the arc diameters for the
    ''' top-left, top-right, bottom-right and bottom-left corners. Each defaults to 6, and a value
    ''' of 1 leaves that corner practically square. For example, Left squares the two right corners,
    ''' Right squares the left ones, Top squares the bottom ones, Bottom squares the top ones, and
    ''' Center squares all four.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As System.Drawing.Drawing2D.GraphicsPath)

        Dim a As Integer = 6
        Dim b As Integer = 6
        Dim c As Integer = 6
        Dim d As Integer = 6
        Select Case Me._grouppos
            Case e_groupPos.Left
                c = 1
                d = 1
            Case e_groupPos.Center
                a = 1
                b = 1
                c = 1
                d = 1
            Case e_groupPos.Right
                a = 1
                b = 1
            Case e_groupPos.Top
                b = 1
                d = 1
            Case e_groupPos.Bottom
                a = 1
                c = 1
        End Select
        '180-gornji lijevi, 180+90=270 gornji desni
        pa.AddArc(re.X, re.Y, a, a, 180, 90)
        ' The arc box starts at re.Right - c so that its right edge lands on re.Right. With re at
        ' X 0 and width 100 and c = 6, the box spans x 94 to 100.
        pa.AddArc(re.Right - c, re.Y, c, c, 270, 90)
        pa.AddArc(re.Right - d, re.Bottom - d, d, d, 0, 90)
        pa.AddArc(re.X, re.Bottom - b, b, b, 90, 90)
        ' CloseFigure joins the last arc back to the first with a straight edge, so the path can
        ' be filled as one shape.
        pa.CloseFigure()
    End Sub
#End Region

#Region " Moving "
    ''' <summary>
    ''' Any mouse button starts a drag. The grab point is stored relative to the ToolStrip.
    ''' </summary>
    Private Sub Toolstrip1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseDown
        mDragging = True
        mMousePos = e.Location
    End Sub

    ''' <summary>
    ''' Shifts the form by the cursor's offset from the grab point. Because the ToolStrip moves with
    ''' the form, the grab point returns under the cursor. For example, grabbing at (10,5) and
    ''' moving to (15,7) moves the form by (5,2), and the cursor is then at local (10,5) again.
    ''' </summary>
    Private Sub pnlTitleBar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseMove
        If mDragging Then
            Dim pos As Point = Location
            pos.X = pos.X + (e.X - mMousePos.X)
            pos.Y = pos.Y + (e.Y - mMousePos.Y)
            Location = pos
        End If
    End Sub

    Private Sub pnlTitleBar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseUp
        mDragging = False
    End Sub
#End Region

#Region " Form Load "
    Private Sub FrmDjelatnici_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    ''' <summary>
    ''' Enter and Tab are swallowed and move focus to the next tab stop. Nested controls are
    ''' included, and the search wraps after the last one. Any other key hides PorukaToolTip for the
    ''' sender, which here is the form.
    ''' </summary>
    Private Sub frmDjelatnici_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
            e.SuppressKeyPress = True
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Else
            Dim ctl As Control = sender
            PorukaToolTip.Hide(ctl)
        End If
    End Sub

    ''' <summary>
    ''' A one-shot handler attached to a field's Click and LostFocus after an error. It detaches
    ''' itself from both events before hiding the tooltip, so later clicks do nothing more.
    ''' </summary>
    Private Sub PorukeToolTip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctl As Control = sender
        RemoveHandler ctl.Click, AddressOf PorukeToolTip_GotFocus
        RemoveHandler ctl.LostFocus, AddressOf PorukeToolTip_GotFocus
        PorukaToolTip.Hide(ctl)
    End Sub

    ''' <summary>
    ''' Sets the translated captions and tooltips, loads both tables, and then starts a new user
    ''' row. The Fill calls must come before AddNew and before UserGroupComboBox.SelectedIndex = 0,
    ''' which needs at least one group row.
    ''' </summary>
    Private Sub frmDjelatnici_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ImeLabel.Text = My.Resources.Jezik.Ime & "*"
        ID_DjelatnikLabel.Text = My.Resources.Jezik.ID
        ' If the translated ID caption grows past the text box, the box is moved to start 5 pixels
        ' right of the label.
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
        ToolStripButton2.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        Dim ds As New DataSet()
        ' Both tables are filled into the same typed DataSet that the bindings use, so the combo
        ' box shows the groups and the duplicate checks search the existing users.
        TblAppUsersTableAdapter1.Fill(VelleLor_Database2DataSet1.tblAppUsers)
        TblUserGroupsTableAdapter1.Fill(VelleLor_Database2DataSet1.tblUserGroups)
        ComboBox1.DataSource = My.Settings.Jezik
        ' AcceptChanges marks the loaded rows Unchanged, so the later Update sends only the row
        ' added below, as an insert.
        VelleLor_Database2DataSet1.tblAppUsers.AcceptChanges()
        Dim drv As DataRowView = bsAppUsers.Current
        AktivanCheckBox.Visible = False
        ' The handler is wired only after DataSource is set. Until AddNew, bsAppUsers.Current is
        ' an existing user, and the binding's first selection would otherwise write Jezik into
        ' that user's row.
        AddHandler ComboBox1.SelectedIndexChanged, AddressOf ComboBox1_SelectedIndexChanged
        ' The form only creates users. From here on, Current is the new row and all bindings edit
        ' it.
        bsAppUsers.AddNew()
        drv = bsAppUsers.Current
        ' New users are active by default. The check box is hidden, so this is the only place the
        ' value is set.
        drv("Aktivan") = True
        UserGroupComboBox.SelectedIndex = 0
        ' The box is then disabled and never left: Mono's EndEdit (ProvjeraPopunjenosti) does not read
        ' it as .NET's does, so the row takes the group here.
        drv("ID_UserGroup") = UserGroupComboBox.SelectedValue
        UserGroupComboBox.Enabled = False
        ' Selecting index 1 fires the handler wired above and writes the second language from
        ' My.Settings.Jezik into the new row. The list must therefore hold at least two entries.
        ComboBox1.SelectedIndex = 1
    End Sub
#End Region

#Region "CurentDjelnatik Vars"
    Private ReadOnly Property bsAppUsersCurrent() As DataRowView
        Get
            Return bsAppUsers.Current
        End Get
    End Property
#End Region

#Region " Private Functions  "
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
        'VB.net's Datasource binding gets confused if you supply a combobox with textvalue and value differently
        'in the Databindings collection and in the datasource.

        Dim drv As DataRowView = bsAppUsers.Current
        ' Writes the selected item itself into Jezik.
        drv("Jezik") = ComboBox1.SelectedItem
    End Sub

    ''' <summary>
    ''' Shared rule for text fields. The box is trimmed of spaces, and empty text cancels with
    ''' PorukaPrazno. When Duplikat is set, Polje is searched in bsAppUsers, and a match at any
    ''' position other than the current row counts as a duplicate. The clear paths call
    ''' ProvjeraPopunjenosti to commit a complete row. The result is e.Cancel, which is True when
    ''' the field was rejected.
    ''' </summary>
    Private Function Poruka(ByVal sender As TextBox, ByVal Duplikat As Boolean, ByVal Polje As String _
                           , ByVal PorukaPrazno As String, ByVal PorukaDuplikat As String _
                           , ByVal e As System.ComponentModel.CancelEventArgs) As Boolean
        sender.Text = sender.Text.Trim(" ")
        If sender.Text = "" Then
            e.Cancel = True
            ErrorProvider.SetError(sender, PorukaPrazno)
        ElseIf Duplikat Then
            Dim src As Integer = bsAppUsers.Find(Polje, sender.Text)
            ' Find returns -1 when nothing matches, and a match at Position is the new row itself.
            ' For example, "ana" found at position 2 while the new row is at 5 counts as a
            ' duplicate.
            If src >= 0 And src <> bsAppUsers.Position Then
                e.Cancel = True
                ErrorProvider.SetError(sender, PorukaDuplikat)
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

#End Region

#Region " Validating "

    Private Sub UsernameTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles UsernameTextBox.Validating
        ' Usernames are lowercased and trimmed before any check, so they are stored in lowercase.
        UsernameTextBox.Text = UsernameTextBox.Text.ToLower.Trim(" ")
        If UsernameTextBox.TextLength < 4 Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.KorisnickoIme_kratko)
            e.Cancel = True
        ElseIf ImeTextBox.Text.ToLower.StartsWith(UsernameTextBox.Text.ToLower) Or _
                   PrezimeTextBox.Text.ToLower.StartsWith(UsernameTextBox.Text.ToLower) Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.KorisnickoIme_ImePrezime)
            e.Cancel = True
            ' The Username column of the current row is emptied when this rule fails.
            CurrentDjelatnik.Item("Username") = ""
        Else
            Poruka(sender, True, "Username", My.Resources.Jezik.Polje _
                  & " '" & My.Resources.Jezik.KorisnickoIme & "' " & My.Resources.Jezik.ToolTipPrazno _
                  , My.Resources.Jezik.KorisnickoIme & " '" & UsernameTextBox.Text & "' " & My.Resources.Jezik.KorisnickoIme_koristeno, e)
        End If
    End Sub

    Private Sub ImeTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ImeTextBox.Validating
        ' StartsWith("") is True, so the length tests are what stop an empty password or username
        ' box from rejecting every name. After confirmation the password box holds the hash, so
        ' the comparison is then against that text.
        If IIf(PasswordTextBox.TextLength > 0, ImeTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower), False) Or _
           IIf(UsernameTextBox.TextLength > 0, ImeTextBox.Text.ToLower.StartsWith(UsernameTextBox.Text.ToLower), False) _
            Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_imePrezime)
            e.Cancel = True
        Else
            Poruka(sender, False, "Ime", My.Resources.Jezik.Polje _
            & " '" & My.Resources.Jezik.Ime & "' " & My.Resources.Jezik.ToolTipPrazno _
            , "", e)
        End If
    End Sub

    Private Sub PrezimeTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PrezimeTextBox.Validating
        ' Applies the same prefix rule to the last name.
        If IIf(PasswordTextBox.TextLength > 0, PrezimeTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower), False) Or _
           IIf(UsernameTextBox.TextLength > 0, PrezimeTextBox.Text.ToLower.StartsWith(UsernameTextBox.Text.ToLower), False) _
            Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_imePrezime)
            e.Cancel = True
        Else
            Poruka(sender, False, "Prezime", My.Resources.Jezik.Polje _
            & " '" & My.Resources.Jezik.Prezime & "' " & My.Resources.Jezik.ToolTipPrazno _
            , "", e)
        End If
    End Sub

    Private Sub PasswordTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasswordTextBox.Enter
        ' Clearing on Enter forces the whole password to be retyped. This matters because after
        ' confirmation the box holds a hash rather than the typed text.
        PasswordTextBox.Text = Nothing
    End Sub

    Private Function strpass() As String
        ' Lowercasing makes passwords case-insensitive. The same SHA-then-MD5 chain is applied in
        ' PotvrdaPassTextBox_Validating, so Find compares like with like against the stored
        ' Password values.
        Return oEncrypt.EncryptMD5(oEncrypt.EncryptSHA(Trim(PasswordTextBox.Text.ToString.ToLower)))
    End Function


    ''' <summary>
    ''' The checks run in order: fewer than 4 characters, then being a prefix of a name or the
    ''' username, then a hash already held by another user, and then Poruka. Every branch leaves
    ''' _pass False; only the confirmation box can set it.
    ''' </summary>
    Private Sub PasswordTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PasswordTextBox.Validating
        Dim src As Integer = bsAppUsers.Find("Password", strpass)
        If PasswordTextBox.TextLength < 4 Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_kratka)
            e.Cancel = True
            _pass = False
        ElseIf ImeTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower) Or _
               PrezimeTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower) Or _
               UsernameTextBox.Text.ToLower.StartsWith(PasswordTextBox.Text.ToLower) Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_imePrezime)
            e.Cancel = True
            PasswordTextBox.SelectAll()
            _pass = False
        ElseIf src > -1 And src <> bsAppUsers.Position Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_postoji)
            e.Cancel = True
            PasswordTextBox.Focus()
            PasswordTextBox.SelectAll()
            PotvrdaPassTextBox.Text = Nothing
            _pass = False
        Else
            ' When Poruka returns True the field was rejected. Otherwise it has trimmed the box
            ' and cleared the error.
            If Poruka(sender, True, "Password", My.Resources.Jezik.Polje _
                & " '" & My.Resources.Jezik.Zaporka & "' " & My.Resources.Jezik.ToolTipPrazno _
                , My.Resources.Jezik.Zaporka_postoji, e) Then
                PasswordTextBox.SelectAll()
                PotvrdaPassTextBox.Text = Nothing
                _pass = False
            Else
                PotvrdaPassTextBox.Text = Nothing
                _pass = False
                ' On success, focus goes to the empty confirmation box so that the password has to
                ' be typed a second time.
                PotvrdaPassTextBox.Focus()
            End If
        End If
    End Sub

    Private Sub PotvrdaPassTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PotvrdaPassTextBox.Validating
        ' The comparison ignores case, which matches the lowercasing done before hashing.
        If PotvrdaPassTextBox.Text <> "" And PasswordTextBox.Text.ToString.ToLower = PotvrdaPassTextBox.Text.ToString.ToLower Then

            ' From here on, the password box holds the hash, not the typed text.
            PasswordTextBox.Text = oEncrypt.EncryptMD5(oEncrypt.EncryptSHA(Trim(PasswordTextBox.Text.ToString.ToLower)))
            ' Into the row as well: when this box is the one left at Save, Potvrdi has written the
            ' boxes before it leaves this one.
            CurrentDjelatnik.Item("password") = PasswordTextBox.Text
            PotvrdaPassTextBox.Text = Nothing
            ComboBox1.Focus()
            ' This runs before _pass is set, so it cannot commit at this point. The commit comes
            ' from a later validation or from the save button's EndEdit.
            ProvjeraPopunjenosti()
            ErrorProvider.SetError(sender, "")
            _pass = True
        Else
            ' A mismatch shows the error but does not cancel, so focus may still leave. The
            ' one-shot handler is attached to hide the tooltip on the next click or focus loss.
            PotvrdaPassTextBox.Text = Nothing
            ErrorProvider.SetError(sender, My.Resources.Jezik.Zaporka_krivo)
            AddHandler PasswordTextBox.Click, AddressOf PorukeToolTip_GotFocus
            AddHandler PasswordTextBox.LostFocus, AddressOf PorukeToolTip_GotFocus
            _pass = False
        End If
    End Sub

    Private Sub ProvjeraPopunjenosti()
        ' With no rows there is no current edit to end.
        If bsAppUsers.Count = 0 Then Exit Sub
        If ImeTextBox.TextLength > 0 And PrezimeTextBox.TextLength > 0 And _
           UsernameTextBox.TextLength > 0 And _
           _pass And _
           ComboBox1.Text.Length > 0 And UserGroupComboBox.Text.Length > 0 Then
            ' EndEdit pushes the pending edit into tblAppUsers only when every required field has
            ' text and _pass is True. Otherwise the edit stays open.
            bsAppUsers.EndEdit()
        End If
    End Sub

    Public ReadOnly Property CurrentDjelatnik() As DataRowView
        Get
            Return bsAppUsers.Current
        End Get
    End Property

    Private Sub UserGroupComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ProvjeraPopunjenosti()
    End Sub
    ''' <summary>
    ''' Committing on a language change lets the row complete when the language is the last field
    ''' filled in.
    ''' </summary>
    Private Sub ComboBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox1.Validating
        ProvjeraPopunjenosti()
    End Sub

    Private Sub EmailBuisnessTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EmailBuisnessTextBox.Validating
        ' The email is optional. Empty text takes the first branch, which neither cancels nor
        ' touches the error.
        EmailBuisnessTextBox.Text = EmailBuisnessTextBox.Text.Trim(" ")
        Dim objRex As New System.Text.RegularExpressions.Regex("^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,}|[0-9]{1,3})(\]?)$")
        Dim objMatch As System.Text.RegularExpressions.Match = objRex.Match(EmailBuisnessTextBox.Text)
        If EmailBuisnessTextBox.Text = "" Then
        ElseIf Not objMatch.Success Then
            ErrorProvider.SetError(sender, My.Resources.Jezik.EmailKrivo)
            e.Cancel = True
            EmailBuisnessTextBox.SelectAll()
            AddHandler EmailBuisnessTextBox.Click, AddressOf PorukeToolTip_GotFocus
            AddHandler EmailBuisnessTextBox.LostFocus, AddressOf PorukeToolTip_GotFocus
        Else
            ErrorProvider.SetError(sender, "")
        End If
    End Sub
#End Region

#Region " Form Events "

    Private Sub navKorisniciSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If _cancel Then
            Try
                Potvrdi(Me)

                ' If any required box is empty, nothing happens and the form stays open.
                If ImeTextBox.TextLength > 0 And PrezimeTextBox.TextLength > 0 And _
                   UsernameTextBox.TextLength > 0 And PasswordTextBox.TextLength > 0 And _
                   ComboBox1.Text.Length > 0 And UserGroupComboBox.Text.Length > 0 Then

                    ' A copy of each list: Mono's ErrorProvider adds its icon to the group the first time
                    ' GetError asks about a field, which would never let the loop end.
                    For Each ctl As Control In gbxIme.Controls.Cast(Of Control).ToList()
                        ' Any error still shown in either group aborts the save silently and
                        ' leaves the form open.
                        If ErrorProvider.GetError(ctl) <> "" Then
                            Exit Sub
                        End If
                    Next ctl
                    For Each ctl As Control In gbxPass.Controls.Cast(Of Control).ToList()
                        If ErrorProvider.GetError(ctl) <> "" Then
                            Exit Sub
                        End If
                    Next ctl
                    ' EndEdit moves the new row into tblAppUsers as Added. Because of the
                    ' AcceptChanges in Load, Update then inserts only that row.
                    bsAppUsers.EndEdit()

                    TblAppUsersTableAdapter1.Update(VelleLor_Database2DataSet1.tblAppUsers)

                    Me.Close()
                End If
            Catch ex As Exception
                ' Any failure in Potvrdi, EndEdit or Update is shown as a message, and the form
                ' stays open with its data.
                MsgBox(ex.Message)
            End Try
        End If
        ' The gate is restored after every click, whether the save succeeded, returned early or
        ' failed.
        _cancel = True
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub

#End Region


End Class
