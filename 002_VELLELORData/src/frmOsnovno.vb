' Edits the single company record (names, tax number, founding date, address, owner, contact
' details and logo) held in tblVELLELOROsnovno through a data-bound form. On load the table
' adapter fills the dataset, a blank row is added if the table is empty, every binding is read on
' its own, and then labels and tooltips are set from the language resources. When a wired control
' gets focus, its tooltip is copied into the caller's status strip label PorukaStripLabel, which
' is cleared again on close and dispose. Saving first writes the picture box image into the
' LogotipFirme column of the first row, as bytes or DBNull, and only then ends the edit and pushes
' the table through the adapter. The shared Instance property hands out one form, built with the
' parameterless constructor, which attaches no status strip.
Imports VELLELOR.Data.ClassLibrary1
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Kontrole
Imports System.IO.MemoryStream
Imports Kontrole.frmOpcije

Public Class frmOsnovno

#Region "FORMA"
    ''' <summary>
    ''' Win32 window class style that asks for a drop shadow; CreateParams ORs it into the class
    ''' style when DropShadowSupported allows it.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = &H20000
#End Region
    ''' <summary>
    ''' Status strip owned by the caller. Only the constructor that takes it assigns it, and only
    ''' that constructor wires the focus handlers that write to it.
    ''' </summary>
    Private WithEvents statuss As System.Windows.Forms.StatusStrip

    ''' <summary>
    ''' The strip must be stored before the focus handlers are attached, because every handler call
    ''' reads statuss. ByRef makes no difference here, since only the reference is kept.
    ''' </summary>
    Sub New(ByRef status As StatusStrip)
        InitializeComponent()
        Pripremi(Me, components)
        statuss = status
        ToolTipoviStatusStrip22()
    End Sub
    Public Sub New()
        InitializeComponent()
    End Sub
#Region "DRUGI NACIN ISCRTAVANJA"
    ''' <summary>
    ''' True only on the NT platform family at version 5.1 or later. For example, 6.1 compares
    ''' greater and gives True, while 5.0 gives False.
    ''' </summary>
    Public Shared Function DropShadowSupported() As Boolean
        Dim os As OperatingSystem = Environment.OSVersion
        Return (os.Platform = PlatformID.Win32NT And os.Version.CompareTo(New System.Version(5, 1, 0, 0)) >= 0)

    End Function
    ''' <summary>
    ''' Read when the window handle is created, so the shadow style takes effect for the window
    ''' class from the start.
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
#End Region
    ''' <summary>
    ''' Wires GotFocus for the form's top-level controls and for the direct children of the five
    ''' group boxes. Controls nested deeper inside those children are not wired.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip22()
        Dim objControl As Control
        For Each objControl In Controls
            AddHandler objControl.GotFocus, AddressOf statuss_GotFocus
        Next
        For Each objControl In bgAdresa.Controls
            AddHandler objControl.GotFocus, AddressOf statuss_GotFocus
        Next
        For Each objControl In bgKontakt.Controls
            AddHandler objControl.GotFocus, AddressOf statuss_GotFocus
        Next
        For Each objControl In bgLogotip.Controls
            AddHandler objControl.GotFocus, AddressOf statuss_GotFocus
        Next
        For Each objControl In bgOsnovnipodaci.Controls
            AddHandler objControl.GotFocus, AddressOf statuss_GotFocus
        Next
        For Each objControl In bgVlasnikTvrtke.Controls
            AddHandler objControl.GotFocus, AddressOf statuss_GotFocus
        Next
    End Sub
    ''' <summary>
    ''' The information icon is set on every focus. Only the text depends on the control: a
    ''' Date1TimePickerEx supplies its own ToolTip property, a ComboBoxExt or TabPage leaves the
    ''' previous text in place, and any other control uses the form's ToolTip component.
    ''' </summary>
    Private Sub statuss_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim c As Control
        c = sender
        statuss.Items.Item("PorukaStripLabel").Image = My.Resources.Information
        ' Equals on GetType is an exact type match, so subclasses of these types fall through to
        ' the Else branch.
        If sender.GetType.Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim date1 As Kontrole.Date1TimePickerEx
            date1 = sender
            statuss.Items.Item("PorukaStripLabel").Text = date1.ToolTip

        ElseIf sender.GetType.Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim cboo As Kontrole.ComboBoxExt
            cboo = sender
        ElseIf sender.GetType.Equals(GetType(TabPage)) Then
            Dim tabbpage As TabPage
            tabbpage = sender
        Else
            statuss.Items.Item("PorukaStripLabel").Text = ToolTip.GetToolTip(c)
        End If

    End Sub

#Region "SINGLETON OBJECT - SAMO JEDAN PRIMJERAK FORME"
    Private Shared m_instance As frmOsnovno
    ''' <summary>
    ''' The form is created lazily on first read. Later reads bring the existing form to the front
    ''' before returning it. The Disposed handler clears m_instance, so the next read after closing
    ''' builds a new form.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As frmOsnovno
        Get
            If m_instance Is Nothing Then
                m_instance = New frmOsnovno
            Else
                m_instance.Activate()
            End If
            Return m_instance
        End Get
    End Property
    Private Sub frmOsnovno_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Clears the message this form left in the shared strip. It is guarded because forms made
        ' through Instance have no strip.
        If statuss IsNot Nothing Then statuss.Items.Item("PorukaStripLabel").Text = ""
        m_instance = Nothing
    End Sub
#End Region

    ''' <summary>
    ''' Chooses which corner arcs DrawArc shrinks to diameter 1. The default, None, keeps all four
    ''' arcs at 6.
    ''' </summary>
    Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum
    Private _grouppos As e_groupPos

    ''' <summary>
    ''' Enter acts like Tab and moves focus forward, wrapping past the last control. The exception
    ''' is a multiline TextBox, where Enter is left alone so it can insert a line break.
    ''' </summary>
    Private Sub frmOsnovno_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim bMlTekst As Boolean = False

        Dim tekst As TextBox
        ' This is an exact type check, so controls derived from TextBox are treated as
        ' single-line.
        If Me.ActiveControl.GetType Is GetType(TextBox) Then
            tekst = Me.ActiveControl
            bMlTekst = tekst.Multiline
        End If

        If Not bMlTekst Then
            If e.KeyCode = Keys.Enter Then
                ' Suppressing the key keeps the Enter from also reaching the active control after
                ' focus has moved.
                e.SuppressKeyPress = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

    Private Sub frmOsnovno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ToolStripManager.Renderer = New MyRender
        ' After the fill, a new row is added if the table is empty. This guarantees the bindings
        ' have a current record and that the save handler's Rows(0) exists.
        Me.VELLELOROsnovnoTableAdapter.Fill(Me.VELLELOR_DatabaseDataSet.tblVELLELOROsnovno)

        If VELLELOROsnovnoBindingSource.Count < 1 Then
            VELLELOROsnovnoBindingSource.AddNew()
        End If
        ' Each field is shown on its own: Mono's binding cannot show a missing logo (DBNull) as no
        ' image, as .NET's does, and its failure left the fields after it empty.
        For Each veza As Binding In VELLELOROsnovnoBindingSource.CurrencyManager.Bindings
            Try
                veza.ReadValue()
            Catch ex As Exception
            End Try
        Next

        KojiJezik()


    End Sub

    ''' <summary>
    ''' Sets every caption and tooltip from the Jezik resources. It runs after the bindings are
    ''' read.
    ''' </summary>
    Private Sub KojiJezik()
        ToolStripButton1.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        ToolStripButton2.ToolTipText = My.Resources.Jezik.ToolTipZatvori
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

        ' The date picker keeps its hint in its own ToolTip property, which is what the focus
        ' handler reads for that control type.
        dtpDatumOsnivanja.ToolTip = My.Resources.Jezik.ToolTipDatumOsnivanja
     
    End Sub

    ''' <summary>
    ''' Shared by a double-click on the logo and the new-logo menu item. Because CheckFileExists is
    ''' False, a missing file name reaches Image.FromFile and is caught as FileNotFoundException.
    ''' The old image is disposed only after the box shows the new one, and any dialog result other
    ''' than OK or Cancel changes nothing.
    ''' </summary>
    Private Sub LogotipFirmePictureBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogotipFirmePictureBox.DoubleClick, NoviLogoToolStripMenuItem.Click
        Try

            LogoOpenFileDialog.CheckFileExists = False
            Dim slika As Bitmap

            Select Case LogoOpenFileDialog.ShowDialog

                Case Windows.Forms.DialogResult.OK

                    slika = Image.FromFile(LogoOpenFileDialog.FileName)
                    Dim staraSlika As Image = LogotipFirmePictureBox.Image
                    LogotipFirmePictureBox.Image = slika
                    If staraSlika IsNot Nothing Then staraSlika.Dispose()

                Case Windows.Forms.DialogResult.Cancel
                    Return

            End Select


        Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
            MsgBox(ex.Message, , "")
        Catch ex As OutOfMemoryException
            ' Image.FromFile throws OutOfMemoryException when the file is not an image format GDI+
            ' can read.
            MsgBox(My.Resources.Jezik.fileOpen & vbLf & vbLf & My.Resources.Jezik.SileNije)
        Catch ex As System.IO.FileNotFoundException
            MsgBox(My.Resources.Jezik.FileWrong)
        Catch ex As BadImageFormatException
            MsgBox(My.Resources.Jezik.FileWrong)
        Catch ex As System.IO.IsolatedStorage.IsolatedStorageException
            MsgBox(My.Resources.Jezik.FileWrong)
        End Try
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Runs first, before the logo column is written.
        Zavrsi(Me, Me.VELLELOROsnovnoBindingSource)
        If IsNothing(LogotipFirmePictureBox.Image) Then
            Me.VELLELOR_DatabaseDataSet.Tables("tblVELLELOROsnovno").Rows(0).Item("LogotipFirme") = DBNull.Value
        Else
            ' The image is saved in its own RawFormat and copied into a byte array. Position must
            ' be reset to 0 because Save leaves the stream at its end. For a 1000-byte stream,
            ' ReDim to Length - 1 gives indexes 0 to 999, and Read fills all 1000.
            Dim buffer As Byte()
            Dim imageStream As New System.IO.MemoryStream
            LogotipFirmePictureBox.Image.Save(imageStream, LogotipFirmePictureBox.Image.RawFormat)
            ReDim buffer(CInt(imageStream.Length - 1))
            imageStream.Position = 0
            imageStream.Read(buffer, 0, CInt(imageStream.Length))
            Me.VELLELOR_DatabaseDataSet.Tables("tblVELLELOROsnovno").Rows(0).Item("LogotipFirme") = buffer
        End If
        Potvrdi(Me)
        ' EndEdit and Update come after the logo is written, so the new bytes or DBNull go to the
        ' database with the other fields.
        Me.VELLELOROsnovnoBindingSource.EndEdit()
        Me.VELLELOROsnovnoTableAdapter.Update(Me.VELLELOR_DatabaseDataSet.tblVELLELOROsnovno)

    End Sub
    ''' <summary>
    ''' Scales the logo down to fit the box, keeping its aspect ratio, and draws it at the top-left
    ''' corner on white. For a 400x200 image in a 200x150 box: diff is 200, di is 0.5, width becomes
    ''' 200 and height 100. Since 100 is not more than 150, it is drawn at 200x100. Smaller images
    ''' keep their size.
    ''' </summary>
    Private Sub LogotipFirmePictureBox_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LogotipFirmePictureBox.Paint
        Try
            ' With no image, reading its size throws and the empty catch leaves the box
            ' unpainted.
            Dim srceBMP As Drawing.Image = LogotipFirmePictureBox.Image
            Dim diff As Integer
            Dim di As Double
            Dim width As Integer = LogotipFirmePictureBox.Image.Width
            Dim height As Integer = LogotipFirmePictureBox.Image.Height

            ' check each dimension since height or width may exceed the size of the picBox
            If width > LogotipFirmePictureBox.Width Then
                diff = width - LogotipFirmePictureBox.Width
                di = diff / width
                width = LogotipFirmePictureBox.Width
                height = height - (height * di) ' correct for new width maintaining ratio
            End If

            If height > LogotipFirmePictureBox.Height Then
                diff = height - LogotipFirmePictureBox.Height
                di = diff / height
                height = LogotipFirmePictureBox.Height
                width = width - (width * di) ' correct for new height maintaining ratio
            End If

            Dim g As Graphics = e.Graphics
            g.Clear(Color.White)
            Dim rect As New RectangleF(0, 0, width, height) ' width and height calculated previously
            g.DrawImage(srceBMP, rect)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub BezLogaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BezLogaToolStripMenuItem.Click
        ' The image is detached from the box before it is disposed, so the box never paints a
        ' disposed image.
        Dim staraSlika As Image = LogotipFirmePictureBox.Image
        LogotipFirmePictureBox.Image = Nothing
        If staraSlika IsNot Nothing Then staraSlika.Dispose()
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' The message is cleared here as well as in the Disposed handler, so it is gone as soon as
        ' the close starts.
        If statuss IsNot Nothing Then statuss.Items.Item("PorukaStripLabel").Text = ""
        Me.Close()
    End Sub

    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws a bevel: half-transparent white along the top and left, half-transparent black
        ' along the right and bottom, and a solid black one-pixel border. Using disposes the three
        ' pens after each paint.
        Using penSvijetla As New Pen(Color.FromArgb(100, 255, 255, 255), 2), penTamna As New Pen(Color.FromArgb(100, 0, 0, 0), 2), penRub As New Pen(Color.FromArgb(0, 0, 0), 1)
            e.Graphics.DrawLine(penSvijetla, 1, 1, Width - 1, 1)
            e.Graphics.DrawLine(penTamna, Width - 1, 1, Width - 1, Height - 1)
            e.Graphics.DrawLine(penTamna, Width - 1, Height - 1, 1, Height - 1)
            e.Graphics.DrawLine(penSvijetla, 1, Height - 1, 1, 1)
            e.Graphics.DrawRectangle(penRub, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub
    ''' <summary>
    ''' Adds a rounded-rectangle figure to the caller's path. Each AddArc takes its diameter from
    ''' one variable: right sets the top-left corner, left the top-right, top the bottom-right and
    ''' bottom the bottom-left. A value of 1 makes that corner nearly square. CloseFigure ends the
    ''' figure, so anything added to the path later starts a new figure.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As System.Drawing.Drawing2D.GraphicsPath)
        Dim right As Integer = 6
        Dim left As Integer = 6
        Dim top As Integer = 6
        Dim bottom As Integer = 6
        Select Case _grouppos
            Case e_groupPos.Left
                left = 1
                top = 1
            Case e_groupPos.Center
                right = 1
                bottom = 1
                left = 1
                top = 1
            Case e_groupPos.Right
                right = 1
                bottom = 1
            Case e_groupPos.Top
                bottom = 1
                top = 1
            Case e_groupPos.Bottom
                right = 1
                left = 1
        End Select

        pa.AddArc(re.X, re.Y, right, right, 180, 90)
        pa.AddArc(re.Right - left, re.Y, left, left, 270, 90)
        pa.AddArc(re.Right - top, re.Bottom - top, top, top, 0, 90)
        pa.AddArc(re.X, re.Bottom - bottom, bottom, bottom, 90, 90)
        pa.CloseFigure()
    End Sub
End Class
