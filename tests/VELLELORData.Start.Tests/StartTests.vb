Imports System.IO
Imports Microsoft.Win32

' The first run of 002 as frmGlavna makes it: frmBaseInst's server path on the SQL Server stand-in,
' with the company data (frmInstOsnovno) and the first administrator (frmInstAdmin) entered as a
' user enters them. The machine's licence file and trial record are put back afterwards.
Public Class PrvaInstalacija
    Implements IDisposable

    Private ReadOnly datoteka As String = Directory.GetDirectoryRoot(Directory.GetCurrentDirectory()) & "VELLELORDatabase\VELLELORDatabaseCX.dll"
    Private ReadOnly staraDatoteka As Byte()
    Private ReadOnly stariTrial As New Dictionary(Of String, Object)
    Private ReadOnly server As SqlServer.TdsServer
    Private ReadOnly obradjene As New HashSet(Of Form)
    Private ReadOnly sat As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()

    Public Sub New()
        If File.Exists(datoteka) Then staraDatoteka = File.ReadAllBytes(datoteka) : File.Delete(datoteka)
        Using k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Fendavel")
            If k IsNot Nothing Then
                For Each n As String In k.GetValueNames() : stariTrial(n) = k.GetValue(n) : Next
            End If
        End Using
        Registry.CurrentUser.DeleteSubKey("Software\Fendavel", False)

        server = New SqlServer.TdsServer(0, Path.Combine(Path.GetTempPath(), "start-tests-" & Guid.NewGuid().ToString("N")))
        server.Start()
        Environment.SetEnvironmentVariable("VELLELOR_SQL_SERVER", "127.0.0.1," & server.Port)
        ' frmBaseInst reads its scripts from the working folder.
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)

        clsConfig.KreirajFile()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, AddressOf Korisnik
        t.Start()
        Dim inst As New frmBaseInst
        inst.ShowDialog()
        t.Stop()
        frmGlavna.KonekcijaZaPokretanje()
    End Sub

    ' What the user does in each window as it opens (the ticks also run inside the nested dialogs).
    Private Sub Korisnik(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If sat.Elapsed.TotalSeconds > 60 Then f.Close() : Continue For
            If Not f.Visible OrElse Not obradjene.Add(f) Then Continue For
            If TypeOf f Is frmBaseInst Then
                Dim b As frmBaseInst = DirectCast(f, frmBaseInst)
                ' A click on the server list finds the servers and reads the database script.
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b.cbServers, {EventArgs.Empty})
                b.cbServers.SelectedIndex = 0
                b.RadioButton2.Checked = True
                b.TextBox3.Text = "sa"
                b.TextBox4.Text = "test"
                ' Posted, so that this tick ends and the dialogs the click opens get ticks too.
                b.BeginInvoke(New Action(AddressOf b.btnCreate.PerformClick))
            ElseIf TypeOf f Is frmInstOsnovno Then
                Dim o As frmInstOsnovno = DirectCast(f, frmInstOsnovno)
                o.KratkiNazivFirmeTextBox.Text = "Test d.o.o."
                o.BeginInvoke(New Action(AddressOf o.ToolStripButton1.PerformClick))
            ElseIf TypeOf f Is frmInstAdmin Then
                Dim a As frmInstAdmin = DirectCast(f, frmInstAdmin)
                ' Field by field, so that each is checked as it is left.
                a.ImeTextBox.Focus() : a.ImeTextBox.Text = "Ana"
                a.PrezimeTextBox.Focus() : a.PrezimeTextBox.Text = "Anic"
                a.UsernameTextBox.Focus() : a.UsernameTextBox.Text = "admin"
                a.PasswordTextBox.Focus() : a.PasswordTextBox.Text = "tajna1"
                a.PotvrdaPassTextBox.Focus() : a.PotvrdaPassTextBox.Text = "tajna1"
                a.ComboBox1.Focus()
                a.GSMTextBox.Focus()
                a.BeginInvoke(New Action(AddressOf a.ToolStripButton2.PerformClick))
            ElseIf f.GetType().Name.Contains("MessageBox") Then
                f.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
        If staraDatoteka IsNot Nothing Then File.WriteAllBytes(datoteka, staraDatoteka) Else File.Delete(datoteka)
        Registry.CurrentUser.DeleteSubKey("Software\Fendavel", False)
        If stariTrial.Count > 0 Then
            Using k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Fendavel")
                For Each v In stariTrial : k.SetValue(v.Key, v.Value) : Next
            End Using
        End If
    End Sub
End Class

Public Class StartTests
    Implements IClassFixture(Of PrvaInstalacija)

    Public Sub New(instalacija As PrvaInstalacija)
    End Sub

    <Fact>
    Public Sub PrviPokretanjeStvaraBazuIPrvogAdministratora()
        Assert.False(clsConfig.Prviput)
        Assert.True(frmGlavna.JeLiTrial())
        Dim ds As New VELLELOR_DatabaseDataSet
        Call New VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter().Fill(ds.tblUserGroups)
        Call New VELLELOR_DatabaseDataSetTableAdapters.tblAppUsersTableAdapter().Fill(ds.tblAppUsers)
        Dim admin = ds.tblAppUsers.Single()
        Assert.Equal("admin", admin.username)
        Assert.Equal("Administrator", ds.tblUserGroups.FindByID_UserGroup(admin.ID_UserGroup).UserGroup)
    End Sub

    <Fact>
    Public Sub ClsSecurityPrimaAdministratoraIOdbijaKrivuZaporku()
        Dim s As New clsSecurity With {.UserName = "admin", .UserPass = "tajna1"}
        Assert.True(s.Autoriziran)
        Assert.True(frmPocetna.Administracija)
        Dim kriva As New clsSecurity With {.UserName = "admin", .UserPass = "tajna2"}
        Assert.False(kriva.Autoriziran)
        Assert.False(kriva.NotActive)
    End Sub

    <Fact>
    Public Sub PokretanjeOduzimaJednoPokretanje()
        ' Five runs left, in the file's and the registry's record alike.
        clsConfig.BrPokretanja = 5
        clsConfig.UpisiUregistry(clsConfig.DatumTiks, 30, 5)
        Assert.True(frmGlavna.ProvjeraLicence(True))
        clsConfig.KreirajFile()
        Assert.Equal(4, clsConfig.BrPokretanja)
    End Sub

    ' With no runs left TrialOver opens: a trial's Buy shows frmBuy and the close button ends the
    ' program (once). A stored number of a paid type that the code check refuses is a trial too.
    <Fact>
    Public Sub TrialBezPokretanjaStajeNaTrialOver()
        Dim regNo As String = clsConfig.RegNo
        clsConfig.BrPokretanja = 0
        Dim koraci As New List(Of String)
        ' Idle comes in every dialog's loop, Buy's too.
        Dim korak As EventHandler = Sub(o, e)
                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).ToList()
                                            If TypeOf f Is TrialOver And koraci.Count = 0 Then
                                                koraci.Add("TrialOver")
                                                DirectCast(f, TrialOver).btnBuy.PerformClick()
                                                koraci.Add("Izlaz")
                                                DirectCast(f, TrialOver).NavigatorCancel.PerformClick()
                                            ElseIf TypeOf f Is frmBuy Then
                                                koraci.Add("frmBuy")
                                                f.Close()
                                            ElseIf f.GetType().Name.Contains("MessageBox") Then
                                                f.Close()
                                            End If
                                        Next
                                    End Sub
        AddHandler Application.Idle, korak
        Try
            Assert.False(frmGlavna.ProvjeraLicence(True))
            Assert.Equal({"TrialOver", "frmBuy", "Izlaz"}, koraci)
            ' Single user by its type digit: frmUpisKoda refuses it.
            clsConfig.RegNo = "AAAACAAAAAAAAAAAAAAA"
            koraci.Clear()
            Assert.False(frmGlavna.ProvjeraLicence(True))
            Assert.Equal({"TrialOver", "frmBuy", "Izlaz"}, koraci)
        Finally
            RemoveHandler Application.Idle, korak
            clsConfig.RegNo = regNo
            clsConfig.UpisiFile()
        End Try
    End Sub

    <Fact>
    Public Sub KrivKodJeOdbijen()
        Dim regNo As String = clsConfig.RegNo
        Using f As New frmUpisKoda
            For Each t As TextBox In {f.txtKod1, f.txtKod2, f.txtKod3, f.txtKod4, f.txtKod5}
                t.Text = "AAAA"
            Next
            Assert.False(f.Provjera())
        End Using
        Assert.Equal(regNo, clsConfig.RegNo)
    End Sub
End Class
