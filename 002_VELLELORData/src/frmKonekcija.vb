Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.SqlServer
Imports Microsoft.SqlServer.Management
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.Win32
Imports Kontrole

''' <summary>
''' A connection dialog that finds SQL Server instances, tests a client connection and a server
''' connection built from its controls, and stores the ones that open. Stored strings are XOR-masked
''' and kept in the registry under HKEY_LOCAL_MACHINE\Software. The constructors load the stored
''' ConS value through Conn, ProcitajRegistry and Ksoriraj, and keep it in oldLocal and oldServer;
''' Load then sets both Express check boxes from it. The test and save handlers each build a string
''' with SqlConnectionStringBuilder, replace its data source with the combo box text, and open and
''' close a connection; the save handlers write settings, registry and clsConfig only after that
''' open succeeds. When built with a StatusStrip, the dialog also shows each focused control's
''' tooltip in that strip.
''' </summary>
Public Class frmKonekcija
    ''' <summary>
    ''' One animated cursor shared by every instance of the dialog, loaded from the named .ani file;
    ''' it is shown while servers are listed and while connections are opened.
    ''' </summary>
    Public Shared anycursor As AniCursor = New AniCursor("valvavia.ani")
#Region "Dechlarations"
    ''' <summary>
    ''' Picks which corners DrawArc squares off; the default value None leaves all four corners
    ''' rounded.
    ''' </summary>
    Public Enum e_groupPos
        None
        Left
        Center
        Right
        Top
        Bottom
    End Enum
    ''' <summary>
    ''' Status strip passed to the second constructor; it stays Nothing when the parameterless
    ''' constructor is used, and FormClosing checks for that.
    ''' </summary>
    Private WithEvents statuss As StatusStrip
    Private dbConnection As SqlConnection
    Private m_dbConnectionString As String


#End Region
#Region "Ksoriraj Dehsoriraj - Forma"
    ''' <summary>
    ''' XORs each character code with 33, so calling it twice gives back the input; the same
    ''' function masks on write and unmasks on read. Example: "A" is 65, 65 Xor 33 = 96, which is
    ''' "`"; 96 Xor 33 = 65 again.
    ''' </summary>
    Public Function Ksoriraj(ByVal str As String) As String
        Dim lr As Integer
        Dim i As Integer

        For i = 0 To str.Length - 1

            lr = Asc(str.Substring(i, 1))
            ' The function name serves as the result variable; it starts as Nothing, and
            ' concatenating onto it builds the string one character at a time.
            Ksoriraj &= Chr(lr Xor 33)
        Next i

    End Function
    'Function za dehsoriranje(konekcioni string)
    Public Function Conn() As String
        ' Reads value ConS from Software\<regValvavia> with an empty subkey name. If the value is
        ' missing, the default "Nulka" is unmasked, so callers can get a string that is not a
        ' valid connection string.
        Return Ksoriraj(ProcitajRegistry("ConS", regValvavia, ""))
    End Function

    ''' <summary>
    ''' Registry key name under HKEY_LOCAL_MACHINE\Software; it is used both for reading ConS and
    ''' for writing ConS and ConL.
    ''' </summary>
    Dim regValvavia As String = "Valvavia Bussines Solutions Ltd."

#End Region
#Region "Construsors"
    ''' <summary>
    ''' Field initializers such as regValvavia run before this body, so Conn already has its key
    ''' name here. oldServer and oldLocal both start from the stored ConS value.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        oldServer = Conn()
        oldLocal = Conn()
    End Sub
    ''' <summary>
    ''' Same as the parameterless constructor, and it also wires every control's GotFocus to the
    ''' status-strip handler. That wiring needs the controls that InitializeComponent creates.
    ''' </summary>
    Public Sub New(ByVal status As StatusStrip)
        InitializeComponent()
        oldServer = Conn()
        oldLocal = Conn()
        statuss = status
        ToolTipoviStatusStrip22()
    End Sub
    ''' <summary>
    ''' Read by DrawArc to choose corner sizes; only its default value None is used here.
    ''' </summary>
    Private _grouppos As e_groupPos
#End Region
#Region "ToolTip"

    ''' <summary>
    ''' Hooks only the direct children of the form and of the two tab pages; controls nested one
    ''' level deeper, such as those inside a panel, are not hooked.
    ''' </summary>
    Sub ToolTipoviStatusStrip22()
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            AddHandler ctrl.GotFocus, AddressOf statuss_GotFocus
        Next
        Dim mp As Control
        For Each mp In tbpLocal.Controls
            AddHandler mp.GotFocus, AddressOf statuss_GotFocus
        Next mp
        Dim mpe As Control
        For Each mpe In tbpServer.Controls
            AddHandler mpe.GotFocus, AddressOf statuss_GotFocus
        Next mpe
    End Sub
    ''' <summary>
    ''' Expects the strip to hold an item keyed "PorukaStripLabel". The type tests are exact
    ''' matches, so a subclass of the three listed types falls into the Else branch.
    ''' </summary>
    Private Sub statuss_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles statuss.GotFocus
        Dim c As Control = DirectCast(sender, Control)
        Me.statuss.Items.Item("PorukaStripLabel").Image = My.Resources.Information
        ' For the date picker, the extended combo box and tab pages, only the icon changes and the
        ' label keeps its previous text.
        If sender.GetType().Equals(GetType(Kontrole.Date1TimePickerEx)) Then
            Dim p As Kontrole.Date1TimePickerEx = DirectCast(sender, Kontrole.Date1TimePickerEx)
        ElseIf sender.GetType().Equals(GetType(Kontrole.ComboBoxExt)) Then
            Dim c23 As Kontrole.ComboBoxExt = DirectCast(sender, Kontrole.ComboBoxExt)
        ElseIf sender.GetType().Equals(GetType(TabPage)) Then
            Dim t As TabPage = DirectCast(sender, TabPage)
        Else
            ' GetToolTip returns the text set in KojiJezik or in the designer, so controls without
            ' a tooltip leave the label blank.
            Me.statuss.Items.Item("PorukaStripLabel").Text = Me.ToolTip.GetToolTip(c)
        End If

    End Sub
    ''' <summary>
    ''' Clears the shared status label so the last tooltip does not stay visible after the dialog
    ''' closes.
    ''' </summary>
    Private Sub frmKonekcija_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not IsNothing(statuss) Then
            Me.statuss.Items.Item("PorukaStripLabel").Text = ""
        End If
    End Sub
#End Region
#Region "Drawing"
    ''' <summary>
    ''' True only on the NT platform at version 5.1 or later, the versions for which the drop-shadow
    ''' class style is applied.
    ''' </summary>
    Public Shared Function DropShadowSupported() As Boolean
        Dim OS As OperatingSystem
        OS = Environment.OSVersion
        Return ((OS.Platform = PlatformID.Win32NT) And _
                (OS.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0))
    End Function
    Const CS_DROPSHADOW As Int32 = &H20000
    ''' <summary>
    ''' Windows reads CreateParams when the window handle is created, so the shadow style must be
    ''' decided here rather than after the form is shown.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams
            cp = MyBase.CreateParams
            If DropShadowSupported() Then
                cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            End If
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Draws a two-pixel bevel with half-transparent white on the top and left and half-transparent
    ''' black on the right and bottom, then a one-pixel black outline around the whole form.
    ''' </summary>
    Private Sub FormKont_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawLine(New Pen(Color.FromArgb(100, 255, 255, 255), 2), 1, 1, Me.Width - 1, 1)
        e.Graphics.DrawLine(New Pen(Color.FromArgb(100, 0, 0, 0), 2), Me.Width - 1, 1, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawLine(New Pen(Color.FromArgb(100, 0, 0, 0), 2), Me.Width - 1, Me.Height - 1, 1, Me.Height - 1)
        e.Graphics.DrawLine(New Pen(Color.FromArgb(100, 255, 255, 255), 2), 1, Me.Height - 1, 1, 1)
        e.Graphics.DrawRectangle(New Pen(Color.FromArgb(0, 0, 0), 1), 0, 0, Me.Width - 1, Me.Height - 1)
    End Sub
    ''' <summary>
    ''' Appends a closed rounded rectangle to pa. Each corner arc has a diameter of 6, or 1 where
    ''' _grouppos marks that side as touching a neighbour.
    ''' </summary>
    Public Sub DrawArc(ByVal re As Rectangle, ByVal pa As Drawing2D.GraphicsPath)
        Dim zLT = 6
        Dim zLB = 6
        Dim zRB = 6
        Dim zRT = 6

        ' Example: with Left, both right corners drop to 1 so the right edge is nearly square, and
        ' the left corners keep diameter 6.
        Select Case _grouppos

            Case e_groupPos.Left
                zRB = 1
                zRT = 1
            Case e_groupPos.Center
                zLT = 1
                zLB = 1
                zRB = 1
                zRT = 1
            Case e_groupPos.Right
                zLT = 1
                zLB = 1
            Case e_groupPos.Top
                zLB = 1
                zRB = 1
            Case e_groupPos.Bottom
                zLT = 1
                zRT = 1
        End Select
        ' The arcs run clockwise from the top-left corner, each sweeping 90 degrees; the path
        ' connects them with straight edges and CloseFigure joins the last arc back to the first.
        pa.AddArc(re.X, re.Y, zLT, zLT, 180, 90)
        pa.AddArc(re.Right - zRT, re.Y, zRT, zRT, 270, 90)
        pa.AddArc(re.Right - zRB, re.Bottom - zRB, zRB, zRB, 0, 90)
        pa.AddArc(re.X, re.Bottom - zLB, zLB, zLB, 90, 90)
        pa.CloseFigure()
    End Sub
#End Region
#Region "Jezik"
    ''' <summary>
    ''' Fills every caption and tooltip from the Jezik resources, so the dialog follows the resource
    ''' culture in use.
    ''' </summary>
    Sub KojiJezik()
        Me.btnFind.Text = My.Resources.Jezik.TraziServer
        Me.btnSaveLocal.Text = My.Resources.Jezik.ToolTipSnimi
        Me.btnSaveServer.Text = My.Resources.Jezik.ToolTipSnimi
        Me.btnTestLocal.Text = My.Resources.Jezik.Test
        Me.btnTestServer.Text = My.Resources.Jezik.Test
        Me.tbpLocal.Text = My.Resources.Jezik.Klijent
        Me.tbpServer.Text = My.Resources.Jezik.Server
        Me.Text = My.Resources.Jezik.KonekcijaNaServer
        ' Copies the form title, so it must come after Me.Text is set.
        Me.lblKonekcija.Text = Me.Text
        Me.Cancel.ToolTipText = My.Resources.Jezik.Izlaz
        Me.ToolTip.SetToolTip(Me.cbxServerName, My.Resources.Jezik.ToolTipNazivServera)
        Me.ToolTip.SetToolTip(Me.cbxLocalName, My.Resources.Jezik.ToolTipNazivServera)
        Me.ToolTip.SetToolTip(Me.btnFind, My.Resources.Jezik.ToolTipTraziServer)
        Me.ToolTip.SetToolTip(Me.btnSaveLocal, My.Resources.Jezik.ToolTipSnimiPromjene)
        Me.ToolTip.SetToolTip(Me.btnSaveServer, My.Resources.Jezik.ToolTipSnimiPromjene)
        Me.ToolTip.SetToolTip(Me.btnTestLocal, My.Resources.Jezik.tooltipTest)
        Me.ToolTip.SetToolTip(Me.btnTestServer, My.Resources.Jezik.tooltipTest)
        Me.ToolTip.SetToolTip(Me.chkLocal, My.Resources.Jezik.ToolTipSQLEXP)
        Me.ToolTip.SetToolTip(Me.chkServer, My.Resources.Jezik.ToolTipSQLEXP)
    End Sub
#End Region
#Region "NadjiServer"
    ''' <summary>
    ''' Shared by both combo boxes. Servers are only listed while the clicked list is empty;
    ''' NadjiServer fills both lists, so one click serves both.
    ''' </summary>
    Private Sub cbxServerName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxServerName.Click, cbxLocalName.Click
        Dim cb As ComboBox = DirectCast(sender, ComboBox)
        If cb.Items.Count = 0 Then
            NadjiServer()
        End If
    End Sub
    ''' <summary>
    ''' Lists instances with SqlDataSourceEnumerator and takes only the ServerName column. Both
    ''' lists are cleared first, so an error during the loop leaves them partly filled.
    ''' </summary>
    Public Sub NadjiServer2()
        Try
            Cursor = anycursor.Cursor
            Dim tableServers As DataTable = System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources()
            Dim i As Integer
            Me.cbxServerName.Items.Clear()
            Me.cbxLocalName.Items.Clear()
            For i = 0 To tableServers.Rows.Count - 1

                Me.cbxServerName.Items.Add(tableServers.Rows(i).Item("ServerName"))
                Me.cbxLocalName.Items.Add(tableServers.Rows(i).Item("ServerName"))
            Next


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Lists servers through SMO and adds the first column of each row to both combo boxes. On
    ''' error it shows the full exception text, and Finally restores the cursor.
    ''' </summary>
    Private Sub NadjiServer()
        Try
            Cursor = anycursor.Cursor
            Dim sqlTable As DataTable = Microsoft.SqlServer.Management.Smo.SmoApplication.EnumAvailableSqlServers
            Dim sqlFinder As System.Data.Sql.SqlDataSourceEnumerator = System.Data.Sql.SqlDataSourceEnumerator.Instance
            Dim aRow As DataRow
            Me.cbxServerName.Items.Clear()
            Me.cbxLocalName.Items.Clear()
            For Each aRow In sqlTable.Rows

                Me.cbxServerName.Items.Add(aRow(0))
                Me.cbxLocalName.Items.Add(aRow(0))
            Next
            Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            Cursor = Cursors.Default

        End Try

    End Sub
#End Region
    Private Sub frmKonekcija_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ToolStripManager.Renderer is process-wide, so this renderer also applies to tool strips
        ' on other forms.
        ToolStripManager.Renderer = New MyRender()
        KojiJezik()
        Dim DtCon As SqlConnection = New SqlConnection
        Try
            ' If the stored string cannot be parsed, it is cleared so the DataSource check below
            ' still runs and leaves the box unchecked.
            DtCon.ConnectionString = Conn()
        Catch ex As Exception
            DtCon.ConnectionString = ""
        End Try
        ' The check is done in upper case, so a stored "\sqlexpress" also counts.
        If DtCon.DataSource.ToUpper.Contains("\SQLEXPRESS") Then
            chkLocal.Checked = True
        Else
            chkLocal.Checked = False
        End If
        ' Both check boxes are set from the same ConS value, so they always start in the same
        ' state.
        Try
            DtCon.ConnectionString = Conn()
        Catch ex As Exception
            DtCon.ConnectionString = ""
        End Try
        If DtCon.DataSource.ToUpper.Contains("\SQLEXPRESS") Then
            chkServer.Checked = True
        Else
            chkServer.Checked = False
        End If
    End Sub
    Private Sub Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click
        NadjiServer()

    End Sub
    Private Sub chkLocal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLocal.CheckedChanged

    End Sub
    Private Sub chkServer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkServer.CheckedChanged

    End Sub
    ''' <summary>
    ''' Upper-casing here matters because the test and save handlers look for "\SQLEXPRESS"
    ''' case-sensitively. Clicking a button moves focus away first, so this runs before those
    ''' checks.
    ''' </summary>
    Private Sub cbxLocalName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbxLocalName.Validating
        cbxLocalName.Text = cbxLocalName.Text.ToUpper
    End Sub
    Private Sub cbxServerName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbxServerName.Validating
        cbxServerName.Text = cbxServerName.Text.ToUpper
    End Sub
#Region "TestLocal Click"
    ''' <summary>
    ''' Both are loaded from ConS in the constructors. Only oldLocal is read later, as the base
    ''' string for the client test and save.
    ''' </summary>
    Dim oldServer As String
    Dim oldLocal As String
    ''' <summary>
    ''' Reports failure only; a successful client test gives no message.
    ''' </summary>
    Private Sub btnTestLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestLocal.Click

        Dim connekc As SqlConnection = New SqlConnection
        ' An oldLocal that parses keeps its own catalog and credentials, and only its data source
        ' is replaced below.
        Try
            connekc.ConnectionString = oldLocal
        Catch ex As Exception
            ' Fallback when oldLocal cannot be parsed: it builds from cbxServerName, the fixed
            ' catalog and either integrated security or TextBox1/TextBox2.
            Dim sb As SqlConnectionStringBuilder = New SqlConnectionStringBuilder()
            sb("Data source") = cbxServerName.Text
            sb("Initial Catalog") = "VELLELOR_Database"

            If RadioButton1.Checked = True Then
                sb("Integrated Security") = True
            Else
                sb("User ID") = TextBox1.Text
                sb("Password") = TextBox2.Text
            End If
            connekc.ConnectionString = sb.ConnectionString
        End Try
        ' Example: "PC1" with chkLocal ticked becomes "PC1\SQLEXPRESS"; "PC1\SQLEXPRESS" stays as
        ' it is.
        Dim strLocal As String = cbxLocalName.Text
        If chkLocal.Checked AndAlso Not strLocal.Contains("\SQLEXPRESS") Then
            strLocal += "\SQLEXPRESS"
        End If
        ' Re-parses the string and swaps only DataSource, leaving every other key as it was.
        connekc.ConnectionString = New SqlConnectionStringBuilder(connekc.ConnectionString) With {.DataSource = strLocal}.ConnectionString
        Cursor = anycursor.Cursor
        Try
            connekc.Open()
            connekc.Close()
            Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(My.Resources.Jezik.NemaServera)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region
#Region "Test Server Click"
    ''' <summary>
    ''' Always builds a fresh string from the controls, using TextBox3 and TextBox4 for SQL logins.
    ''' Unlike the client test, it reports success with "OK".
    ''' </summary>
    Private Sub btnTestServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestServer.Click
        Dim connekc As SqlConnection = New SqlConnection
        Try
            Dim sb As SqlConnectionStringBuilder = New SqlConnectionStringBuilder()
            sb("Data source") = cbxServerName.Text
            sb("Initial Catalog") = "VELLELOR_Database"
            If RadioButton1.Checked = True Then
                sb("Integrated Security") = True
            Else
                sb("User ID") = TextBox3.Text
                sb("Password") = TextBox4.Text
            End If
            connekc.ConnectionString = sb.ConnectionString
            Dim strServer As String = cbxServerName.Text
            If chkServer.Checked AndAlso Not strServer.Contains("\SQLEXPRESS") Then
                strServer += "\SQLEXPRESS"
            End If
            connekc.ConnectionString = New SqlConnectionStringBuilder(connekc.ConnectionString) With {.DataSource = strServer}.ConnectionString
            Cursor = anycursor.Cursor
            Try
                connekc.Open()
                connekc.Close()
                MsgBox("OK")
                Cursor = Cursors.Default
            Catch ex As Exception
                MsgBox(My.Resources.Jezik.NemaServera)
            End Try


        Catch ex As Exception
            ' Reached when building the string fails, for example on a malformed server name; a
            ' failed open is caught by the inner handler instead.
            MsgBox(My.Resources.Jezik.NemaServera)
        End Try
        Cursor = Cursors.Default
    End Sub
#End Region
#Region "Save Button Local"
    ''' <summary>
    ''' Same string building as btnTestLocal. The string is stored only after a successful open.
    ''' </summary>
    Private Sub btnSaveLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLocal.Click
        Dim connekc As SqlConnection = New SqlConnection
        Try
            connekc.ConnectionString = oldLocal
        Catch ex As Exception
            Dim sb As SqlConnectionStringBuilder = New SqlConnectionStringBuilder()
            sb("Data source") = cbxServerName.Text
            sb("Initial Catalog") = "VELLELOR_Database"

            If RadioButton1.Checked = True Then
                sb("Integrated Security") = True
            Else
                sb("User ID") = TextBox1.Text
                sb("Password") = TextBox2.Text
            End If
            connekc.ConnectionString = sb.ConnectionString
        End Try
        Dim strLocal As String = cbxLocalName.Text
        If chkLocal.Checked AndAlso Not strLocal.Contains("\SQLEXPRESS") Then
            strLocal += "\SQLEXPRESS"
        End If
        connekc.ConnectionString = New SqlConnectionStringBuilder(connekc.ConnectionString) With {.DataSource = strLocal}.ConnectionString
        Cursor = anycursor.Cursor
        Try
            connekc.Open()
            connekc.Close()
            ' Writes ConL, but Conn reads ConS, so the string saved here is not what this dialog
            ' loads the next time it opens.
            My.Settings.ConnLocal = connekc.ConnectionString
            UpisiRegistry(regValvavia, "ConL", Ksoriraj(connekc.ConnectionString))
            My.Settings.Save()
            Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(My.Resources.Jezik.NemaServera)
        End Try

        Cursor = Cursors.Default
    End Sub
#End Region
#Region "Save Button Server"
    ''' <summary>
    ''' Saves one string as both the server and the client connection, in settings, in the registry
    ''' and in clsConfig.
    ''' </summary>
    Private Sub btnSaveServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveServer.Click
        Dim connekc As SqlConnection = New SqlConnection

        Dim sb As SqlConnectionStringBuilder = New SqlConnectionStringBuilder()
        sb("Data source") = cbxServerName.Text
        sb("Initial Catalog") = "VELLELOR_Database"
        If RadioButton1.Checked = True Then
            sb("Integrated Security") = True
        Else
            sb("User ID") = TextBox3.Text
            sb("Password") = TextBox4.Text
        End If
        connekc.ConnectionString = sb.ConnectionString
        Dim strServer As String = cbxServerName.Text
        If chkServer.Checked AndAlso Not strServer.Contains("\SQLEXPRESS") Then
            strServer += "\SQLEXPRESS"
        End If
        connekc.ConnectionString = New SqlConnectionStringBuilder(connekc.ConnectionString) With {.DataSource = strServer}.ConnectionString
        Cursor = anycursor.Cursor
        ' Every write sits inside this Try after Open. An exception from any write skips the later
        ' ones and shows the same no-server message as a failed connection.
        Try
            connekc.Open()
            connekc.Close()
            ' The same string goes to ConnString and ConnLocal, so a server save also replaces the
            ' client setting.
            My.Settings.ConnString = connekc.ConnectionString
            My.Settings.ConnLocal = connekc.ConnectionString
            UpisiRegistry(regValvavia, "ConS", Ksoriraj(connekc.ConnectionString))
            UpisiRegistry(regValvavia, "ConL", Ksoriraj(connekc.ConnectionString))
            clsConfig.ConnS = connekc.ConnectionString
            clsConfig.ConnL = connekc.ConnectionString
            clsConfig.UpisiFile()
            My.Settings.Save()
            Cursor = Cursors.Default
        Catch ex As Exception
            MsgBox(My.Resources.Jezik.NemaServera)
        End Try
        Cursor = Cursors.Default
    End Sub
#End Region
    ''' <summary>
    ''' Only enables the panel; nothing shown here disables it again when the other option is
    ''' chosen.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            pnlServer.Enabled = True
        End If
    End Sub

    Private Sub cbxServerName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxServerName.SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' The argument order is value name, key name, subkey, which differs from UpisiRegistry.
    ''' CreateSubKey makes sure the key exists before the read-only open below, and a missing value
    ''' returns "Nulka".
    ''' </summary>
    Function ProcitajRegistry(ByVal Rgdje As String, ByVal RegistryIme As String, ByVal RegistryPodIme As String) As String
        'ova funkcija cita string u zadatom registryju, ili u njegovom sub registryju

        Dim regKeyBaza As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine

        'Otvara ime + podime registryja
        'parametar true znaci da se moze editovati (sa false je readonly)
        regKeyBaza = regKeyBaza.OpenSubKey("Software", True)

        'Otvaranje ili kreirane novog registry keya sa imenom regKeyName u folderu 
        regKeyBaza = regKeyBaza.CreateSubKey(RegistryIme)

        'otvaranje registry folder
        ' Single backslashes and none at the end: Windows reads the others as these, Mono's registry
        ' would open another copy of the key, without the values written since.
        regKeyBaza = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(("Software\" & RegistryIme & "\" & RegistryPodIme).TrimEnd("\"c))

        Dim s As String
        'citanje iz registryja sa imenom regKeyName, ukoliko ne postoji vraca nulka.
        s = regKeyBaza.GetValue(Rgdje, "Nulka").ToString()

        Return s
    End Function
    ''' <summary>
    ''' The argument order is key name, value name, value. It needs write access to
    ''' HKEY_LOCAL_MACHINE\Software, and it creates the key if it is missing.
    ''' </summary>
    Sub UpisiRegistry(ByVal RegistryIme As String, ByVal Rgdje As String, ByVal Value As String)
        Dim regKeyBaza As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine

        'Otvara ime + podime registryja
        'parametar true znaci da se moze editovati (sa false je readonly)
        regKeyBaza = regKeyBaza.OpenSubKey("Software", True)

        'Otvaranje ili kreirane novog registry keya sa imenom regKeyName u folderu 
        regKeyBaza = regKeyBaza.CreateSubKey(RegistryIme)
        'a ovdje se setuje vrijednost registryja
        regKeyBaza.SetValue(Rgdje, Value)
        ' Only the last opened key is closed.
        regKeyBaza.Close()

    End Sub
End Class
