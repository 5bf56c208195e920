''' <summary>
''' Where the program is bought. It takes no payment and unlocks nothing: a bought code is entered
''' through frmUpisKoda. Opened from TrialOver and from the main window's Buy menu (with the user's
''' name).
''' </summary>
Public Class frmBuy

    Private m_korisnik As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal korisnik As String)
        Me.New()
        m_korisnik = korisnik
    End Sub

    Private Sub frmBuy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Resources.Jezik.BuyProgram
        lblTekst.Text = My.Resources.Jezik.KupnjaTekst
        lblKorisnik.Text = If(m_korisnik, "")
        btnZatvori.Text = My.Resources.Jezik.ToolTipZatvori
    End Sub

    Private Sub lnkProdavac_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkProdavac.LinkClicked
        Try
            WinAPI.ShellExecute("http://" & lnkProdavac.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

End Class
