Imports System.Globalization

''' <summary>
''' The start and login form, My.Application's main form. Before the login it reads the licence file
''' (clsConfig.KreirajFile), runs the first-run installation (frmBaseInst), takes this run's connection
''' from clsConfig and passes the licence and trial gate. A login through clsSecurity hands the user,
''' the rights and the licence to frmPocetna, shows the splash and opens the main window. Logout in
''' frmPocetna sets m_odjava and shows this form again; Cancel ends the program.
''' </summary>
Public Class frmGlavna

    ''' <summary>
    ''' Set by frmPocetna: True when it logs out and shows this form again, False at Kraj.
    ''' </summary>
    Public Shared m_odjava As Boolean

    ''' <summary>
    ''' The days of a new installation's trial, as clsConfig.KreirajFile and frmBaseInst write them.
    ''' </summary>
    Private Const TrialDana As Integer = 30

    Private Sub frmGlavna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Resources.Jezik.Prijava
        BorderGroup1.Text = My.Resources.Jezik.PodaciPristupaAplikaciji
        lblKorisnickoIme.Text = My.Resources.Jezik.KorisnickoIme
        lblZaporka.Text = My.Resources.Jezik.Zaporka
        btnCancel.Text = My.Resources.Jezik.ToolTipOdustani
        If Not Pokretanje() Then Kraj()
    End Sub

    ''' <summary>
    ''' The licence file first (UpisiFile writes where KreirajFile found it), then the first run, this
    ''' run's connection and the gate. False when the program must not go on.
    ''' </summary>
    Private Function Pokretanje() As Boolean
        clsConfig.KreirajFile()
        If clsConfig.Prviput Then
            Dim inst As New frmBaseInst
            inst.ShowDialog()
            ' frmBaseInst leaves Prviput set when it is cancelled or fails.
            If clsConfig.Prviput Then Return False
        End If
        KonekcijaZaPokretanje()
        Return ProvjeraLicence(True)
    End Function

    ''' <summary>
    ''' This run's connection into the settings the adapters and clsSecurity read: the server's (ConnS)
    ''' on the server installation, the client's (ConnL) on a client. The server is tried first again.
    ''' </summary>
    Public Shared Sub KonekcijaZaPokretanje()
        Dim conn As String = If(clsConfig.Server, clsConfig.ConnS, clsConfig.ConnL)
        My.Settings.Item("VELLELOR_DatabaseConnectionString") = conn
        My.Settings.ConnString = conn
        My.Settings.Server = True
    End Sub

    ''' <summary>
    ''' The number last checked by clsConfig.UpisivanjeProvjerakoda, and whether it passed.
    ''' </summary>
    Private Shared provjereniBroj As String
    Private Shared prihvacen As Boolean

    ''' <summary>
    ''' True when the registration number is the trial's or names no version: the first digit of
    ''' clsConfig.Verzija is the type, 1 the trial, and clsConfig.verzije lists the types. On the
    ''' server installation another type counts only where the check of a typed code
    ''' (UpisivanjeProvjerakoda) accepts the number; a client keeps the server's number as
    ''' frmBaseInst.ProcitajKod copied it.
    ''' </summary>
    Public Shared Function JeLiTrial() As Boolean
        Dim tip As Integer
        Try
            tip = CInt(clsConfig.Verzija().Substring(0, 1))
            If clsConfig.Server And tip > 1 And clsConfig.RegNo <> provjereniBroj Then
                provjereniBroj = clsConfig.RegNo
                prihvacen = False
                prihvacen = clsConfig.UpisivanjeProvjerakoda(provjereniBroj.Substring(0, 4), provjereniBroj.Substring(4, 4), provjereniBroj.Substring(8, 4), provjereniBroj.Substring(12, 4), provjereniBroj.Substring(16, 4))
            End If
            If clsConfig.Server And Not prihvacen Then tip = 0
        Catch ex As Exception
            tip = 0
        End Try
        Return tip < 2 Or tip > clsConfig.verzije.Length
    End Function

    ''' <summary>
    ''' The licence and trial gate. On a trial each start (novoPokretanje) counts one run down, and the
    ''' days left are those clsConfig keeps, at most the trial's days less the days since installation,
    ''' so a clock set back gives none back. Both go to the licence file and the registry, whose smaller
    ''' values clsConfig.Trial keeps. With no days or runs left TrialOver opens, and the program goes on
    ''' only when a code accepted there (frmUpisKoda, clsConfig.UpisivanjeProvjerakoda) is on file.
    ''' </summary>
    Public Shared Function ProvjeraLicence(ByVal novoPokretanje As Boolean) As Boolean
        If Not JeLiTrial() Then Return True
        Dim dana As Integer = Math.Max(Math.Min(clsConfig.BrDana, TrialDana - CInt((Today - clsConfig.DatumInst).TotalDays)), 0)
        Dim pokretanja As Integer = clsConfig.BrPokretanja
        Dim gotovo As Boolean = dana <= 0 Or pokretanja <= 0
        If novoPokretanje And Not gotovo Then pokretanja -= 1
        clsConfig.BrDana = dana
        clsConfig.BrPokretanja = pokretanja
        clsConfig.UpisiFile()
        clsConfig.UpisiUregistry(clsConfig.DatumTiks, dana, pokretanja)
        If Not gotovo Then Return True

        ' TrialOver's Buy reads the flags.
        Licenca()
        Dim dlg As New TrialOver
        dlg.ShowDialog()
        ' Read back what is on file: UpisivanjeProvjerakoda writes only an accepted code there.
        clsConfig.KreirajFile()
        Return Not JeLiTrial()
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim s As New clsSecurity
        ' frmInstAdmin and frmDjelatnici keep the user name, and hash the password, in lower case.
        s.UserName = txtKorisnickoIme.Text.ToLower.Trim(" "c)
        s.UserPass = txtZaporka.Text.ToLower
        Try
            If s.Autoriziran Then
                Prijava(s)
            ElseIf s.NotActive Then
                MsgBox(My.Resources.Jezik.KorisnikNeaktivan, MsgBoxStyle.Exclamation)
            Else
                MsgBox(My.Resources.Jezik.PrijavaKriva, MsgBoxStyle.Exclamation)
                txtZaporka.SelectAll()
                txtZaporka.Focus()
            End If
        Catch ex As Exception
            ' clsSecurity falls back to VELLELOR_DatabaseDataSet.xml when the server fails.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The user, rights (clsSecurity set them), language, licence and cursor for frmPocetna, the splash
    ''' while it loads, then the main window. After a logout a new main window is made, since its
    ''' constructor reads the user and the rights.
    ''' </summary>
    Private Sub Prijava(ByVal s As clsSecurity)
        frmPocetna.m_UserID = s.UserID
        frmPocetna.m_IDUserGroup = s.UserGroupID
        frmPocetna.Autorizirano = "True"
        frmPocetna.Server = s.Server
        ' My.Settings.Jezik lists Croatian first (frmInstOsnovno); every other language shows the
        ' neutral texts.
        Dim jezik As String = If(s.Language <> "", s.Language, My.Settings.Language)
        My.Resources.Jezik.Culture = New CultureInfo(If(jezik = My.Settings.Jezik(0), "hr-HR", "en-US"))
        Licenca()
        frmPocetna.anycursor = New AniCursor("valvavia.ani")

        frmLoader.Label1Text = clsConfig.NazivFirme
        frmLoader.Label2Text = frmPocetna.OprgVerzija
        frmLoader.Label3text = frmPocetna.OprgKod
        Dim splash As frmLoader = frmLoader.Instance
        splash.Show()
        Application.DoEvents()

        If m_odjava Then My.Forms.frmPocetna.Dispose()
        m_odjava = False
        Dim pocetna As frmPocetna = My.Forms.frmPocetna
        AddHandler pocetna.FormClosed, AddressOf Pocetna_FormClosed
        pocetna.Show()
        splash.Close()
        txtZaporka.Clear()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' frmPocetna's licence flags: a paid version is the full one, its licences make it multi-user
    ''' (frmBaseInst lets clients in only then) and type 7 is the second edition; a trial shows the
    ''' whole program, with its days and runs left as its version.
    ''' </summary>
    Private Shared Sub Licenca()
        Dim trial As Boolean = JeLiTrial()
        frmPocetna.FullVersion = Not trial
        frmPocetna.MultiUser = trial OrElse clsConfig.BrojLicenci > 0
        frmPocetna.DrugaVerzija = Not trial AndAlso clsConfig.Verzija().StartsWith("7")
        frmPocetna.OprgVerzija = If(trial, String.Format(My.Resources.Jezik.TrialPreostalo, clsConfig.BrDana, clsConfig.BrPokretanja), clsConfig.Version)
        frmPocetna.OprgKod = clsConfig.RegNoString
        frmPocetna.OprgAdresa = clsConfig.NazivFirme
    End Sub

    ''' <summary>
    ''' Closing the main window ends the program; at logout it is only hidden.
    ''' </summary>
    Private Sub Pocetna_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        If Not m_odjava Then Me.Close()
    End Sub

    ''' <summary>
    ''' Logout shows this form again: the next login passes the gate again, without counting a start.
    ''' </summary>
    Private Sub frmGlavna_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible And m_odjava Then
            txtZaporka.Clear()
            If Not ProvjeraLicence(False) Then Kraj()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Kraj()
    End Sub

    ''' <summary>
    ''' A main window hidden at logout would keep the program running, so closing this form ends it.
    ''' </summary>
    Private Sub frmGlavna_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Kraj()
    End Sub

    Private Sub Kraj()
        m_odjava = False
        Application.Exit()
    End Sub

End Class
