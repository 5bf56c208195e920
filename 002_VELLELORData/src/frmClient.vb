' Shows the rows of the tblLic table from the typed dataset in a bordered, drop-shadowed form,
' with a navigator for moving through, deleting and saving records. Load fills the table through
' the table adapter. Delete removes the current row in memory, and Save sends the changes with
' Update and then closes the form. Cancel offers the same save path before closing. When a
' StatusStrip is passed in, focus changes on the form's direct child controls write the control's
' tooltip into the strip's PorukaStripLabel item, and closing the form clears that text.
Imports System.Windows.Forms
Imports System.Drawing
Imports VELLELOR.Data.VELLELOR_DatabaseDataSet
Imports VELLELOR.Data.VELLELOR_DatabaseDataSetTableAdapters

Public Class frmClient
    Private bs As System.Windows.Forms.BindingSource
    Private arraList As ArrayList

#Region " StatusStrip Tooltip po dogadjaju"
    ''' <summary>
    ''' Because this field is WithEvents, assigning it in the constructor also wires
    ''' statuss_GotFocus to the strip's own GotFocus event.
    ''' </summary>
    WithEvents statuss As StatusStrip

    ''' <summary>
    ''' This runs before statuss is assigned, which is harmless because the handler reads statuss
    ''' only when a focus event fires. It covers only the form's direct children, not controls
    ''' nested in containers.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip22()
        For Each ctrl As Control In Controls
            AddHandler ctrl.GotFocus, AddressOf Me.statuss_GotFocus
        Next ctrl
    End Sub

    Private Sub statuss_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles statuss.GotFocus
        If statuss Is Nothing Then Exit Sub
        Dim ctrl As Control = DirectCast(sender, Control)
        statuss.Items("PorukaStripLabel").Image = My.Resources.Resources.Information
        ' Types are compared exactly, so a subclass of these controls falls through to Else. For
        ' the three listed types only the icon changes, and the label keeps its previous text.
        If sender.GetType().Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim dtp As Kontrole.Date1TimePickerEx = DirectCast(sender, Kontrole.Date1TimePickerEx)
        ElseIf sender.GetType().Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim cmb As Kontrole.ComboBoxExt = DirectCast(sender, Kontrole.ComboBoxExt)
        ElseIf sender.GetType().Equals(GetType(TabPage)) Then
            Dim tp As TabPage = DirectCast(sender, TabPage)
        Else
            statuss.Items("PorukaStripLabel").Text = ToolTip.GetToolTip(ctrl)
        End If
    End Sub
#End Region
    Dim idd As Long
    Dim koji As Short
    Private tooltipovi As ToolTipovi = New ToolTipovi()

    Public Sub New(Optional ByRef status As StatusStrip = Nothing)
        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()
        Pripremi(Me, components)
        ToolTipoviStatusStrip22()
        statuss = status
        Dim ctrlnizX() As String = {"NazivDjelatnosti", "KategorijaNaziv", "ProgramNaziv"}


        '-----------------------------------------------------------------------
        ToolTip.SetToolTip(Me.txtNaziv, My.Resources.Jezik.ClientIdentitetToolTip)
        ToolTip.SetToolTip(Me.TextBox1, My.Resources.Jezik.ClientNazivToolTip)


        Me.NavigatorLabel.Text = My.Resources.Jezik.ClientBrisanje
        Me.lblNaziv.Text = My.Resources.Jezik.ClientIdentitet
        Me.Label1.Text = My.Resources.Jezik.ClientNaziv


        Me.Text = My.Resources.Jezik.ClientBrisanje

        '------------------------------------------------------------
        ToolTip.SetToolTip(Me.txtID, My.Resources.Jezik.IDpodatka)


        ' ToolStripManager.Renderer is process-wide, so this affects every ToolStrip in the
        ' application, not only this navigator.
        ToolStripManager.Renderer = New MyRender()
        Me.NavigatorDelete.ToolTipText = My.Resources.Jezik.ToolTipObrisi
        Me.NavigatorMoveFirst.ToolTipText = My.Resources.Jezik.ToolTipPrvi
        Me.NavigatorMoveLast.ToolTipText = My.Resources.Jezik.ToolTipZadnji
        Me.NavigatorMoveNext.ToolTipText = My.Resources.Jezik.ToolTipSlijedeci
        Me.NavigatorMovePrevious.ToolTipText = My.Resources.Jezik.ToolTipPrethodni
        Me.NavigatorPosition.ToolTipText = My.Resources.Jezik.ToolTipTrenutnaPozicija
        Me.NavigatorCount.ToolTipText = My.Resources.Jezik.ToolTipCount
        Me.NavigatorSave.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        Me.NavigatorCancel.ToolTipText = My.Resources.Jezik.ToolTipZatvori
        ToolTipoviStatusStrip()
    End Sub

    Public Shared Function DropShadowSupported() As Boolean
        Dim OS_ver As OperatingSystem = Environment.OSVersion

        Return OS_ver.Platform = PlatformID.Win32NT And _
            OS_ver.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0
    End Function
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim CP As CreateParams = MyBase.CreateParams
            If DropShadowSupported() Then
                CP.ClassStyle = CP.ClassStyle Or CS_DROPSHADOW

            End If
            Return CP
        End Get
    End Property
    Private Const CS_DROPSHADOW As Integer = &H20000
    Private Sub FormKont_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Alpha-100 white along the top and left edges and dark along the right and bottom give a
        ' raised edge. The opaque one-pixel black rectangle is drawn last, on the outermost
        ' pixels.
        Using penLight As New Pen(Color.FromArgb(100, 255, 255, 255), 2.0F), penDark As New Pen(Color.FromArgb(100, 0, 0, 0), 2.0F), penBorder As New Pen(Color.FromArgb(0, 0, 0), 1.0F)
            e.Graphics.DrawLine(penLight, 1, 1, Me.Width - 1, 1)
            e.Graphics.DrawLine(penDark, Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
            e.Graphics.DrawLine(penDark, Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
            e.Graphics.DrawLine(penLight, 1, Me.Height - 1, 1, 1)

            'draw the outer border 
            e.Graphics.DrawRectangle(penBorder, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using

    End Sub

    ''' <summary>
    ''' This field is not assigned in this class, so it keeps None (0), and DrawArc then uses
    ''' diameter 6 for all four corners.
    ''' </summary>
    Dim _grouppos As e_groupPos

    ''' <summary>
    ''' Adds a closed rounded-rectangle figure to pa. angle, club, elab and curve are the arc
    ''' diameters for the top-left, top-right, bottom-right and bottom-left corners, and 1 gives a
    ''' nearly square corner. For re = (0,0,100,20) with Left, the left corners get 6-pixel arcs at
    ''' (0,0) and (0,14), and the right corners get 1-pixel arcs at (99,0) and (99,19).
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As Drawing2D.GraphicsPath)
        Dim angle As Integer = 6
        Dim curve As Integer = 6
        Dim club As Integer = 6
        Dim elab As Integer = 6

        Select Case _grouppos
            Case e_groupPos.Left
                club = 1
                elab = 1
            Case e_groupPos.Center
                angle = 1
                curve = 1
                club = 1
                elab = 1
            Case e_groupPos.Right
                angle = 1
                curve = 1
            Case e_groupPos.Top
                curve = 1
                elab = 1
            Case e_groupPos.Bottom
                angle = 1
                club = 1
        End Select
        pa.AddArc(re.X, re.Y, angle, angle, 180, 90)
        pa.AddArc(re.Right - club, re.Y, club, club, 270, 90)
        pa.AddArc(re.Right - elab, re.Bottom - elab, elab, elab, 0, 90)
        pa.AddArc(re.X, re.Bottom - curve, curve, curve, 90, 90)

        pa.CloseFigure()
    End Sub

    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If statuss IsNot Nothing Then
            statuss.Items("PorukaStripLabel").Text = ""
        End If

        ' The shared flag on the dataset class is reset on every close, whichever button closed
        ' the form.
        VELLELOR.Data.VELLELOR_DatabaseDataSet.djeluj = False
    End Sub


    Private Sub Frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim tb As System.Windows.Forms.TextBox
        Dim multiline As Boolean = False

        ' This is an exact type match, so a control derived from TextBox counts as single-line,
        ' and Enter moves focus away from it.
        If Me.ActiveControl.GetType() Is GetType(System.Windows.Forms.TextBox) Then
            tb = DirectCast(Me.ActiveControl, System.Windows.Forms.TextBox)
            multiline = tb.Multiline
        End If
        ' If we get a return and the textbox is not multiline (i.e. a search
        ' textbox), suppress the return and select the next control.
        If Not multiline AndAlso e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            ' Moves forward in tab order among tab-stop controls, including nested ones, and wraps
            ' from the last control back to the first.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub

    Public Sub StatusStrip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' The handler attached here has an empty body. Each direct child therefore ends up with two
    ''' GotFocus subscriptions, and only the one from ToolTipoviStatusStrip22 changes anything.
    ''' </summary>
    Public Sub ToolTipoviStatusStrip()

        For Each ctrl As Control In Controls
            AddHandler ctrl.GotFocus, AddressOf Me.StatusStrip_GotFocus
        Next ctrl
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorSave.Click
        ' Potvrdi runs first, and then Update sends the table's pending inserts, edits and
        ' deletions to the database.
        Potvrdi(Me)
        Try
            Me.TblLicTableAdapter1.Update(Me.VELLELOR_DatabaseDataSet.tblLic)
        Catch ex As Exception
            ' A failed update only shows its message. The form still closes, and the unsent
            ' changes remain in the dataset.
            MsgBox(ex.Message)
        End Try
        Me.Close()
    End Sub

    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        Me.TblLicTableAdapter1.Fill(Me.VELLELOR_DatabaseDataSet.tblLic)
        ToolStripManager.Renderer = New MyRender()

    End Sub

    Private Sub NavigatorCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorCancel.Click
        Dim validi As Boolean = False
        Potvrdi(Me)
        Try
            ' Nothing in this Try can throw, so once Potvrdi returns validi is True and the save
            ' prompt is shown.
            validi = True

        Catch ex As Exception
            validi = False
        End Try
        '--------------------------------------------------------------------------
        If validi Then
            If MessageBox.Show(My.Resources.Jezik.Pohranjivanje, "Form Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' Save_Click saves and closes the form itself. Answering No falls through to Close
                ' without saving.
                Me.Save_Click(Me, EventArgs.Empty)
            End If
        End If
        '--------------------------------------------------------------------------
        Me.Close()
    End Sub

    Private Sub NavigatorDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigatorDelete.Click
        If System.Windows.Forms.MessageBox.Show(My.Resources.Jezik.Brisanje, My.Resources.Jezik.Brisanje2, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            ' This changes only the in-memory data. The database row goes when Save runs Update.
            Me.BindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingSource.CurrentChanged
        ' Whenever the first item becomes current, the position is moved to the second, so
        ' navigation does not rest on index 0.
        If Me.BindingSource.Position = 0 Then
            Me.BindingSource.Position = 1
        End If
    End Sub

    ''' <summary>
    ''' Chooses which corners DrawArc squares off: Left squares the right corners, Right the left
    ''' ones, Top the bottom ones, Bottom the top ones, and Center all four. None keeps every corner
    ''' rounded.
    ''' </summary>
    Public Enum e_groupPos
        None = 0
        Left = 1
        Center = 2
        Right = 3
        Top = 4
        Bottom = 5
    End Enum


End Class
