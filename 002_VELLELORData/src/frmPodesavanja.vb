''' <summary>
''' The program's colours, the three colour settings nothing else writes: BojaPozadina (the
''' background of the Maticni lists), BojaPocetna (the lists' pop-up on the main window) and BojaOkvira
''' (that pop-up's border). Opened from Administracija, Podesavanja (administrators, multi-user).
''' </summary>
Public Class frmPodesavanja
    Private statuss As StatusStrip

    Public Sub New(ByVal status As StatusStrip)
        InitializeComponent()
        statuss = status
    End Sub

    Private Sub frmPodesavanja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripManager.Renderer = New MyRender
        Me.Text = My.Resources.Jezik.Podesavanje
        bnLabel.Text = My.Resources.Jezik.Podesavanje
        BorderGroup1.Text = My.Resources.Jezik.Boje
        btnSnimi.ToolTipText = My.Resources.Jezik.ToolTipSnimi
        btnZatvori.ToolTipText = My.Resources.Jezik.ToolTipZatvori
        lblPozadina.Text = My.Resources.Jezik.BojaPozadina
        lblPocetna.Text = My.Resources.Jezik.BojaPocetna
        lblOkvir.Text = My.Resources.Jezik.BojaOkvira
        btnPozadina.Tag = lblPozadina.Text
        btnPocetna.Tag = lblPocetna.Text
        btnOkvir.Tag = lblOkvir.Text
        btnPozadina.BackColor = My.Settings.BojaPozadina
        btnPocetna.BackColor = My.Settings.BojaPocetna
        btnOkvir.BackColor = My.Settings.BojaOkvira
    End Sub

    Private Sub Boja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPozadina.Click, btnPocetna.Click, btnOkvir.Click
        Dim b As Button = DirectCast(sender, Button)
        ColorDialog1.Color = b.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then b.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Boja_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPozadina.GotFocus, btnPocetna.GotFocus, btnOkvir.GotFocus
        ' The field's name goes to the main window's status bar, as on the other settings forms.
        statuss.Items("PorukaStripLabel").Image = My.Resources.Resources.Information
        statuss.Items("PorukaStripLabel").Text = DirectCast(sender, Control).Tag
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        My.Settings.BojaPozadina = btnPozadina.BackColor
        My.Settings.BojaPocetna = btnPocetna.BackColor
        My.Settings.BojaOkvira = btnOkvir.BackColor
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        statuss.Items("PorukaStripLabel").Text = ""
        Me.Close()
    End Sub

End Class
