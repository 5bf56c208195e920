' Edits the single row of basic company data in tblVELLELOROsnovno (names, tax number, address,
' contact, owner and a logo image) together with a UI language choice. Load fills the table, adds
' a row if none exists, sets localized captions and tooltips, and then picks a language from the
' installed UI culture. Save writes the logo into that row as bytes, updates the database, stores
' the language and closes the form. Focus handlers copy each control's tooltip into a named label
' of a StatusStrip passed to the constructor. A shared Instance property reuses one form until it
' is disposed, and Paint handlers draw the scaled logo and a bevelled border.
Imports System.Windows.Forms.ComboBox
Public Class frmInstOsnovno

#Region "X----- ToolTip StatusStrip -----X"


    ''' <summary>
    ''' Focus handlers are wired only through this constructor, after InitializeComponent has
    ''' created the controls and statuss has been set, because statuss_GotFocus writes to that
    ''' strip.
    ''' </summary>
    Public Sub New(ByRef status As StatusStrip)
        InitializeComponent()
        statuss = status
        ToolTipoviStatusStrip22()
    End Sub
    ''' <summary>
    ''' Instance uses this constructor, so statuss stays Nothing and no focus handlers are attached;
    ''' the Disposed handler checks for that case.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub


    Private Const CS_DROPSHADOW As Integer = &H20000

    Public Shared Function DropShadowSupported() As Boolean
        Dim osVersion As OperatingSystem = Environment.OSVersion

        ' Win32NT with version 5.1 or later passes the check; any other platform, or an earlier
        ' version, gets no shadow.
        Return osVersion.Platform = PlatformID.Win32NT And osVersion.Version.CompareTo(New System.Version(5, 1, 0, 0)) >= 0
    End Function

    ''' <summary>
    ''' Windows reads these parameters when it creates the window handle, so the drop-shadow class
    ''' style is added only at creation time.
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
    ''' Only direct children of the form and of the five named containers are wired. A control
    ''' nested one level deeper gets no handler, so focusing it leaves the status text unchanged.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip22()

        For Each ctl As Control In Me.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next

        'adresa
        For Each ctl As Control In bgAdresa.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next
        'kontakt
        For Each ctl As Control In bgKontakt.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next
        'logo
        For Each ctl As Control In bgLogotip.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next
        'osnovni
        For Each ctl As Control In bgOsnovnipodaci.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next

        'vlasnik
        For Each ctl As Control In bgVlasnikTvrtke.Controls
            AddHandler ctl.GotFocus, AddressOf statuss_GotFocus
        Next
    End Sub

    ''' <summary>
    ''' This handler needs the strip to contain an item named "PorukaStripLabel". Type matching uses
    ''' GetType.Equals, so a subclass of a listed control type falls through to the final branch.
    ''' </summary>
    Private Sub statuss_GotFocus(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As Control = CType(sender, Control)

        statuss.Items("PorukaStripLabel").Image = My.Resources.Information
        If sender.GetType.Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim datum As Kontrole.Date1TimePickerEx = CType(sender, Kontrole.Date1TimePickerEx)
            ' The date picker keeps its text in its own ToolTip property, which KojiJezik sets,
            ' not in the form's ToolTip component.
            statuss.Items("PorukaStripLabel").Text = datum.ToolTip

        ElseIf sender.GetType.Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim cbo As Kontrole.ComboBoxExt = CType(sender, Kontrole.ComboBoxExt)
            statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(f)
        ElseIf sender.GetType.Equals(GetType(System.Windows.Forms.TabPage)) Then
            ' For a TabPage the information icon is still set, but the previous status text stays.
            Dim tab As System.Windows.Forms.TabPage = CType(sender, System.Windows.Forms.TabPage)

        Else
            statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(f)
        End If

    End Sub


#End Region


#Region "Instance form"
    Private Shared m_instance As frmInstOsnovno

    ''' <summary>
    ''' The first read creates the form. Later reads return the same form and bring it to the front
    ''' until the Disposed handler clears m_instance.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As frmInstOsnovno

        Get
            If m_instance Is Nothing Then
                m_instance = New frmInstOsnovno
            Else
                m_instance.Activate()
            End If
            Return m_instance
        End Get

    End Property

    Private Sub frmOsnovno_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If statuss IsNot Nothing Then
            statuss.Items("PorukaStripLabel").Text = ""
        End If
        ' Clearing the field makes the next Instance read build a new form instead of returning a
        ' disposed one.
        m_instance = Nothing
    End Sub
    ''' <summary>
    ''' The form only gets keys pressed in child controls when KeyPreview is enabled.
    ''' </summary>
    Private Sub frmOsnovno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim txtPunianaz As Windows.Forms.TextBox
        Dim isMultiline As Boolean = False
        ' The exact type comparison means only a plain TextBox can be treated as multiline, so
        ' Enter keeps inserting new lines there.
        If Me.ActiveControl.GetType Is GetType(Windows.Forms.TextBox) Then
            txtPunianaz = CType((Me.ActiveControl), Windows.Forms.TextBox)
            isMultiline = txtPunianaz.Multiline
        End If

        If Not isMultiline AndAlso e.KeyCode = Keys.Enter Then
            ' Suppressing the key press keeps Enter from reaching the control. SelectNextControl
            ' then moves forward through tab stops, including nested controls, and wraps from the
            ' last control back to the first.
            e.SuppressKeyPress = True
            SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub



#End Region
    Private Sub frmOsnovno_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        JezikComboBox.DataSource = My.Settings.Jezik

        ToolStripManager.Renderer = New MyRender

        Me.VELLELOROsnovnoTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblVELLELOROsnovno)

        ' Adding a row when the table is empty gives Save's Rows(0) a row to write to.
        If Me.VELLELOROsnovnoBindingSource.Count < 1 Then
            Me.VELLELOROsnovnoBindingSource.AddNew()
        End If

        ' Captions and tooltips are set before the language index so the strings are in place when
        ' statuss_GotFocus reads them.
        KojiJezik()

        ' The starting choice comes from the installed UI culture, not from the saved Language
        ' setting: "hr" selects index 0 and any other culture selects index 1, so the list needs
        ' at least two entries.
        If My.Computer.Info.InstalledUICulture.TwoLetterISOLanguageName = "hr" Then
            JezikComboBox.SelectedIndex = 0
        Else
            JezikComboBox.SelectedIndex = 1
        End If

    End Sub
    ''' <summary>
    ''' Fills every caption and tooltip from the Jezik resource strings; these tooltips are the
    ''' texts statuss_GotFocus later shows in the status strip.
    ''' </summary>
    Private Sub KojiJezik()
        ToolStripButton1.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        bnLabel.Text = My.Resources.Jezik.OsnovniPodaciOTvrtci
        KratkiNazivFirmeLabel.Text = My.Resources.Jezik.NazivFirme
        PuniNazivFirmeLabel.Text = My.Resources.Jezik.PuniNazivFirme
        PorezniBrojLabel.Text = My.Resources.Jezik.PorezniBroj
        ObrtCheckBox.Text = My.Resources.Jezik.Obrt
        DatumOsnivanjaLabel.Text = My.Resources.Jezik.DatumOsnivanja
        UlicaKbrLabel.Text = My.Resources.Jezik.UlicaKbr
        PostanskiBrojLabel.Text = My.Resources.Jezik.PostanskiBroj
        ID_DrzavaLabel.Text = My.Resources.Jezik.Drzava
        ID_GradLabel.Text = My.Resources.Jezik.Grad
        ImeLabel.Text = My.Resources.Jezik.Ime
        PrezimeLabel.Text = My.Resources.Jezik.Prezime
        TitulaLabel.Text = My.Resources.Jezik.Titula
        TelBr1Label.Text = My.Resources.Jezik.Telefon
        FaxBr1Label.Text = My.Resources.Jezik.Fax
        WebLabel.Text = My.Resources.Jezik.Web
        EmailLabel.Text = My.Resources.Jezik.email
        JezikLabel.Text = My.Resources.Jezik.cf

        bgOsnovnipodaci.Text = My.Resources.Jezik.OsnovniPodaci
        bgLogotip.Text = My.Resources.Jezik.Logo
        bgAdresa.Text = My.Resources.Jezik.Adresa
        bgKontakt.Text = My.Resources.Jezik.Kontakt
        bgVlasnikTvrtke.Text = My.Resources.Jezik.VlasnikFirme

        ToolTip.SetToolTip(KratkiNazivFirmeTextBox, My.Resources.Jezik.ToolTipKratkiNaziv)
        ToolTip.SetToolTip(PuniNazivFirmeTextBox, My.Resources.Jezik.ToolTipPuniNazivTvrtke)
        ToolTip.SetToolTip(PorezniBrojTextBox, My.Resources.Jezik.ToolTipPorezniBroj1)
        ToolTip.SetToolTip(ObrtCheckBox, My.Resources.Jezik.ToolTipObrt)
        ToolTip.SetToolTip(LogotipFirmePictureBox, My.Resources.Jezik.ToolTipLogo)
        ToolTip.SetToolTip(txtDrzava, My.Resources.Jezik.ToolTipDrzava1)
        ToolTip.SetToolTip(txtGrad, My.Resources.Jezik.ToolTipGrad)
        ToolTip.SetToolTip(UlicaKbrTextBox, My.Resources.Jezik.ToolTipUlicaiKbr)
        ToolTip.SetToolTip(PostanskiBrojTextBox, My.Resources.Jezik.ToolTipPostanskiBroj)
        ToolTip.SetToolTip(TitulaTextBox, My.Resources.Jezik.ToolTipTitulaVlasnika)
        ToolTip.SetToolTip(ImeTextBox, My.Resources.Jezik.ToolTipIme2)
        ToolTip.SetToolTip(PrezimeTextBox, My.Resources.Jezik.ToolTipPrezime2)
        ToolTip.SetToolTip(FaxBr1TextBox, My.Resources.Jezik.ToolTipFax)
        ToolTip.SetToolTip(EmailTextBox, My.Resources.Jezik.ToolTipEmail)
        ToolTip.SetToolTip(WebTextBox, My.Resources.Jezik.ToolTipWeb)
        ToolTip.SetToolTip(TelBr1TextBox, My.Resources.Jezik.ToolTipTelefon)
        dtpDatumOsnivanja.ToolTip = My.Resources.Jezik.ToolTipDatumOsnivanja

    End Sub


    Private Sub LogotipFirmePictureBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogotipFirmePictureBox.DoubleClick, NoviLogoToolStripMenuItem.Click
        Dim logo As Bitmap

        Try
            ' With CheckFileExists off, a name that does not exist reaches ReadAllBytes and
            ' throws, and the catch shows the bad-format message.
            LogoOpenFileDialog.CheckFileExists = False
            Select Case LogoOpenFileDialog.ShowDialog
                Case Windows.Forms.DialogResult.OK
                    ' Decoding from an in-memory copy of the bytes means the file on disk is not
                    ' held open while the image is shown.
                    logo = CType(Bitmap.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(LogoOpenFileDialog.FileName))), Bitmap)
                    Dim stariLogo As Image = LogotipFirmePictureBox.Image
                    LogotipFirmePictureBox.Image = logo
                    ' The old image is disposed only after the box holds the new one, so the box
                    ' never points at a disposed image.
                    If stariLogo IsNot Nothing Then stariLogo.Dispose()
                Case Windows.Forms.DialogResult.Cancel
            End Select
        Catch ex As Exception
            MsgBox(My.Resources.Jezik.KriviFormat)
        End Try

    End Sub

    ''' <summary>
    ''' Rows(0) relies on exactly the one row that Load guarantees. Any exception skips the update,
    ''' the language save and Close, so the form stays open and the error message is shown.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            Potvrdi(Me)
            ' Pending edits from the bound controls are committed to the row before the logo
            ' column is written straight into the DataTable row.
            VELLELOROsnovnoBindingSource.EndEdit()

            If IsNothing(LogotipFirmePictureBox.Image) Then
                Me.VELLELOR_DatabaseDataSet.Tables("tblVELLELOROsnovno").Rows(0)("LogotipFirme") = DBNull.Value
            Else
                Dim ms As New System.IO.MemoryStream()
                ' RawFormat saves the image in the format it was decoded from, so a loaded PNG is
                ' stored as PNG bytes.
                LogotipFirmePictureBox.Image.Save(ms, Me.LogotipFirmePictureBox.Image.RawFormat)
                ' The upper bound ms.Length - 1 gives an array of exactly ms.Length bytes;
                ' rewinding the stream to position 0 is needed before the read.
                Dim arrImage As Byte() = New Byte(CInt(ms.Length - 1)) {}
                ms.Position = 0
                ms.Read(arrImage, 0, CInt(ms.Length))
                Me.VELLELOR_DatabaseDataSet.Tables("tblVELLELOROsnovno").Rows(0)("LogotipFirme") = arrImage
            End If

            Potvrdi(Me)
            Me.VELLELOROsnovnoBindingSource.EndEdit()
            ' Update sends the row's changes to the database; the language settings below are
            ' written only if this succeeds.
            Me.VELLELOROsnovnoTableAdapter.Update(Me.VELLELOR_DatabaseDataSet.tblVELLELOROsnovno)

            My.Settings.Language = JezikComboBox.Text
            clsConfig.Language = JezikComboBox.Text
            clsConfig.UpisiFile()

            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Draws the logo scaled into the box with its aspect ratio kept. For example, a 694x254 image
    ''' in the 347x127 box gives factor 347/694 = 0.5, so it is drawn at 347x127. With no image,
    ''' reading its size throws and the empty catch leaves the box blank.
    ''' </summary>
    Private Sub LogotipFirmePictureBox_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LogotipFirmePictureBox.Paint


        Try
            Dim logo As Image = LogotipFirmePictureBox.Image

            Dim factor As Double
            Dim g As Graphics
            Dim newrect As RectangleF
            Dim lNewSmallerSide As Integer


            Dim w As Integer = LogotipFirmePictureBox.Image.Width
            Dim h As Integer = LogotipFirmePictureBox.Image.Height

            ' An image that already fits is drawn at its own size and never enlarged. For example,
            ' a 200x254 image skips this branch; the height branch then gives factor (254-127)/254
            ' = 0.5, h = 127 and w = 100.
            If w > LogotipFirmePictureBox.Width Then
                lNewSmallerSide = w - LogotipFirmePictureBox.Width
                factor = lNewSmallerSide / w
                w = LogotipFirmePictureBox.Width
                h = CInt((h - h * factor))
            End If
            If h > LogotipFirmePictureBox.Height Then
                lNewSmallerSide = h - LogotipFirmePictureBox.Height
                factor = lNewSmallerSide / h
                h = LogotipFirmePictureBox.Height
                w = CInt((w - w * factor))
            End If

            g = e.Graphics
            ' Clearing to white covers whatever the PictureBox painted before this handler, and
            ' the scaled image is drawn at the top-left corner.
            g.Clear(Color.White)
            newrect = New RectangleF(0, 0, w, h)
            g.DrawImage(logo, newrect)

        Catch ex As Exception
        End Try

    End Sub


    Private Sub BezLogaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BezLogaToolStripMenuItem.Click
        ' With no image, Save stores DBNull in LogotipFirme and the Paint handler leaves the box
        ' blank.
        LogotipFirmePictureBox.Image = Nothing
    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Draws a 2-pixel bevel, semi-transparent white on the top and left and semi-transparent
        ' black on the right and bottom, then a 1-pixel black outline along the form edge. Using
        ' disposes all three pens.
        Using svijetla As New Pen(Color.FromArgb(100, 255, 255, 255), 2), tamna As New Pen(Color.FromArgb(100, 0, 0, 0), 2), okvir As New Pen(Color.FromArgb(0, 0, 0), 1)
            e.Graphics.DrawLine(svijetla, 1, 1, Me.Width - 1, 1)
            e.Graphics.DrawLine(tamna, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
            e.Graphics.DrawLine(tamna, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
            e.Graphics.DrawLine(svijetla, 1, Me.Height - 1, 1, 1)
            e.Graphics.DrawRectangle(okvir, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using

    End Sub
#Region "Paint"
    Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum
    ''' <summary>
    ''' Starts as None, for which DrawArc keeps all four corners at 6.
    ''' </summary>
    Dim _grouppos As e_groupPos

    ''' <summary>
    ''' Corners are 6 by default and 1 on the sides that adjoin a neighbour. re.Right and re.Bottom
    ''' are used as the right and bottom coordinates.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As System.Drawing.Drawing2D.GraphicsPath)
        Dim topLeftCorner As Integer = 6
        Dim topRightCorner As Integer = 6
        Dim bottomLeftCorner As Integer = 6
        Dim bottomRightCorner As Integer = 6
        Select Case _grouppos
            Case e_groupPos.Left
                topRightCorner = 1
                bottomRightCorner = 1
            Case e_groupPos.Center
                topLeftCorner = 1
                topRightCorner = 1
                bottomLeftCorner = 1
                bottomRightCorner = 1
            Case e_groupPos.Right
                topLeftCorner = 1
                bottomLeftCorner = 1
            Case e_groupPos.Top
                bottomLeftCorner = 1
                bottomRightCorner = 1
            Case e_groupPos.Bottom
                topLeftCorner = 1
                topRightCorner = 1
        End Select
        ' Each corner value is the diameter of a quarter ellipse, and the arcs run clockwise from
        ' the top-left corner. The path joins each arc to the next with a straight edge, and
        ' CloseFigure closes the last gap. For example, for re = (0,0,100,50) with Left, the
        ' top-right arc has size 1 at x = 99.
        pa.AddArc(re.X, re.Y, topLeftCorner, topLeftCorner, 180, 90)
        pa.AddArc(re.Right - topRightCorner, re.Y, topRightCorner, topRightCorner, 270, 90)
        pa.AddArc(re.Right - bottomRightCorner, re.Bottom - bottomRightCorner, bottomRightCorner, bottomRightCorner, 0, 90)
        pa.AddArc(re.X, re.Bottom - bottomLeftCorner, bottomLeftCorner, bottomLeftCorner, 90, 90)
        pa.CloseFigure()
    End Sub

#End Region
End Class
