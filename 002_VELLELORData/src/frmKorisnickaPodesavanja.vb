' A settings dialog that loads five filter preferences from application settings into check boxes
' and a day-count box, sets their captions and tooltips from language resources, and writes them
' back and saves when the first toolbar button is clicked. Three of the check boxes behave as
' mutually exclusive, so checking one clears the other two. When a status strip is passed to the
' constructor, focusing a control in the filter group shows that control's tooltip on the strip's
' message label, and closing clears that label. The form also paints its own bevelled border and
' asks Windows for a drop shadow where the OS version allows it.
Imports Kontrole

Public Class frmKorisnickaPodesavanja
    Private WithEvents statuss As StatusStrip
    Private Const CS_DROPSHADOW As Int32 = &H20000

    Public Sub New(Optional ByRef status As StatusStrip = Nothing)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Pripremi(Me, components)

        ' Add any initialization after the InitializeComponent() call.
        Me.statuss = status
        ' Runs after statuss is assigned. Calling it again would attach a second handler to each
        ' control, so the focus handler would then run twice per focus change.
        ToolTipoviStatusStrip22()
    End Sub

    Public Shared Function DropShadowSupported() As Boolean
        Dim ov As OperatingSystem = Environment.OSVersion
        Return ov.Platform = PlatformID.Win32NT And _
    ov.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0
    End Function 'DropShadowSupported


    ' Include the dropshadow style when supported
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The window reads this when its handle is created, so the shadow bit must be set here
            ' and cannot be added to an existing window.
            Dim oCP As CreateParams = MyBase.CreateParams
            If (DropShadowSupported()) Then
                oCP.ClassStyle = oCP.ClassStyle Or CS_DROPSHADOW
            End If
            Return oCP
        End Get
    End Property

    Public Sub ToolTipoviStatusStrip22()
        'setovanje ToolTipTExt-a na StatusStripLabelu
        For Each ctrl As Control In Me.BorderGroup1.Controls
            ' Only direct children of BorderGroup1 are hooked up. Controls nested inside them do
            ' not update the status strip.
            AddHandler ctrl.GotFocus, AddressOf statuss_GotFocus
        Next

    End Sub
    Private Sub statuss_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ctrl As Control = DirectCast(sender, Control)
        ' A form opened without a status strip skips all status updates.
        If statuss Is Nothing Then Exit Sub

        ' The item is looked up by name. If the strip has no item called PorukaStripLabel, the
        ' indexer returns Nothing and this line throws.
        statuss.Items("PorukaStripLabel").Image = My.Resources.Resources.Information

        ' GetType.Equals matches the exact type only. For these three types only the image is set
        ' and the previous text stays, while any other control, subclasses included, shows its
        ' tooltip.
        If sender.GetType.Equals(GetType(Date1TimePickerEx)) Then : Dim vBinder1 As Date1TimePickerEx = sender
        ElseIf sender.GetType.Equals(GetType(ComboBoxExt)) Then : Dim ctrlComboEx As ComboBoxExt = sender
        ElseIf sender.GetType.Equals(GetType(TabPage)) Then : Dim ctrlTabPage As TabPage = sender
        Else : statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(ctrl)
        End If

    End Sub

    Private Sub frmKorisnickaPodesavanja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ToolStripManager.Renderer is shared, so this changes the renderer for every tool strip
        ' in the application, not just this form.
        ToolStripManager.Renderer = New MyRender
        ToolStripButton1.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        ToolStripButton2.ToolTipText = My.Resources.Jezik.ToolTipZatvori


        bnLabel.Text = My.Resources.Jezik.KorisnickePostavke
        chkDjelatnik.Checked = My.Settings.fltDjelatnik
        chkDSK.Checked = My.Settings.fltDSK
        txtDana.Text = My.Settings.fltBrojDana
        chkNeplanirani.Checked = My.Settings.fltNeplanirano
        chkNeobavljeni.Checked = My.Settings.fltNeobavljeno

        chkDjelatnik.Text = My.Resources.Jezik.Djelatnik
        chkDSK.Text = My.Resources.Jezik.DatumSljedeceg
        chkNeobavljeni.Text = My.Resources.Jezik.NeobavljeniKontakti
        chkNeplanirani.Text = My.Resources.Jezik.BezSlijedecegKontakta
        lblDana.Text = My.Resources.Jezik.BrojDana
        BorderGroup1.Text = My.Resources.Jezik.Filteri


        ' This runs after the stored value was loaded, so in single-user mode it overrides that
        ' value and locks the box.
        If frmPocetna.MultiUser = False Then
            chkDjelatnik.Checked = True
            chkDjelatnik.Enabled = False
        End If
        KojiJezik()
    End Sub

    Public Sub KojiJezik()


        ToolTip.SetToolTip(chkNeplanirani, My.Resources.Jezik.ToolTipfltNeplanirani)
        ToolTip.SetToolTip(chkDSK, My.Resources.Jezik.ToolTipfltDatumSK)
        ToolTip.SetToolTip(chkNeobavljeni, My.Resources.Jezik.ToolTipfltNeobavljeni)
        ToolTip.SetToolTip(txtDana, My.Resources.Jezik.ToolTipfltBrojDanaSK)
        ToolTip.SetToolTip(chkDjelatnik, My.Resources.Jezik.ToolTipfltDjelatnik)

    End Sub


    Private Sub ButtonFilter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        My.Settings.fltDjelatnik = chkDjelatnik.CheckState
        My.Settings.fltDSK = chkDSK.CheckState
        My.Settings.fltBrojDana = txtDana.Text
        My.Settings.fltNeplanirano = chkNeplanirani.CheckState
        My.Settings.fltNeobavljeno = chkNeobavljeni.CheckState
        My.Settings.Save()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDana.KeyDown

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDana.KeyPress
        ' Chr(8) is backspace, which is let through so the user can delete digits.
        If e.KeyChar = Chr(8) Then Exit Sub  ' If the key pressed is the backspace key, exit the routine.
        ' Compares characters, so only 0 through 9 reach the box. For example, "a" sorts above "9"
        ' and is swallowed.
        If e.KeyChar > "9" Or e.KeyChar < "0" Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Click fires after Checked has already toggled. Setting Checked in code does not raise Click,
    ''' so clearing the other two boxes does not set off their handlers.
    ''' </summary>
    Private Sub CheckBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDSK.Click

        If chkDSK.Checked = True Then
            chkNeplanirani.Checked = False
            chkNeobavljeni.Checked = False
        End If
    End Sub

    Private Sub CheckBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNeplanirani.Click

        If chkNeplanirani.Checked = True Then
            chkDSK.Checked = False
            chkNeobavljeni.Checked = False
        End If
    End Sub

    Private Sub CheckBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNeobavljeni.Click

        If chkNeobavljeni.Checked = True Then
            chkNeplanirani.Checked = False
            chkDSK.Checked = False

        End If
    End Sub

    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Light top and left lines and dark right and bottom lines at alpha 100 give a raised
        ' bevel. The 1-pixel black rectangle then outlines the outermost edge.
        Using penSvijetla As New Pen(Color.FromArgb(100, 255, 255, 255), 2), penTamna As New Pen(Color.FromArgb(100, 0, 0, 0), 2), penOkvir As New Pen(Color.FromArgb(0, 0, 0), 1)
            'gore      
            e.Graphics.DrawLine(penSvijetla, 1, 1, Me.Width - 1, 1)
            'desno
            e.Graphics.DrawLine(penTamna, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
            'dole
            e.Graphics.DrawLine(penTamna, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
            'lijevo
            e.Graphics.DrawLine(penSvijetla, 1, Me.Height - 1, 1, 1)
            'pravougaonik
            e.Graphics.DrawRectangle(penOkvir, 0, 0, Me.Width - 1, Me.Height - 1)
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
    Private _grouppos As e_groupPos

    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As Drawing2D.GraphicsPath)

        ' These are corner diameters. A corner facing a neighbouring group shrinks to 1, so for
        ' example Left leaves only the two left corners rounded.
        Dim TL As Integer = 6, TR As Integer = 6, BR As Integer = 6, BL As Integer = 6
        ' _grouppos defaults to None, which keeps all four corners at 6.
        Select Case _grouppos
            Case e_groupPos.Left
                TR = 1 : BR = 1
            Case e_groupPos.Center
                TL = 1 : BL = 1 : TR = 1 : BR = 1
            Case e_groupPos.Right
                TL = 1 : BL = 1
            Case e_groupPos.Top
                BL = 1 : BR = 1
            Case e_groupPos.Bottom
                TL = 1 : TR = 1
        End Select

        ' Arcs are added clockwise from the top-left, and CloseFigure joins the last one back to
        ' the first. The caller owns the path and draws it.
        pa.AddArc(re.X, re.Y, TL, TL, 180, 90)
        pa.AddArc(re.Right - TR, re.Y, TR, TR, 270, 90)

        pa.AddArc(re.Right - BR, re.Bottom - BR, BR, BR, 0, 90)
        pa.AddArc(re.X, re.Bottom - BL, BL, BL, 90, 90)
        pa.CloseFigure()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        ' Stores the same five values that Load reads, and Save persists them for the next time
        ' the form opens.
        My.Settings.fltDjelatnik = chkDjelatnik.CheckState
        My.Settings.fltDSK = chkDSK.CheckState
        My.Settings.fltBrojDana = txtDana.Text
        My.Settings.fltNeplanirano = chkNeplanirani.CheckState
        My.Settings.fltNeobavljeno = chkNeobavljeni.CheckState
        My.Settings.Save()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ' Clears the message left by the focus handler so the host's strip does not keep showing
        ' it after the dialog closes.
        If statuss IsNot Nothing Then statuss.Items("PorukaStripLabel").Text = ""
        Me.Close()
    End Sub
End Class
