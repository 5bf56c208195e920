' Sets the program up on a SQL Server instance at first run: it creates, attaches or keeps the
' VELLELOR_Database, or registers this machine as a client of an existing one. The create, attach
' and OK buttons each first call SloziString, which builds a connection string from the server box
' and the authentication choice and pushes it into settings and clsConfig through
' PromjeniConnString, so the dataset table adapters reach the chosen server. Server mode asks
' PostojiLiBaza whether the database exists. On 1 it either runs the SQLDataBase.sql script loaded
' by NadjiServere plus the table, view and procedure scripts, or attaches a picked .mdf. Closing
' the form in server mode then computes a registration code in kodiraj and stores it in tblLic,
' while client mode checks tblLic against the licence count and adds a row for this machine. The
' closeapp field and clsConfig.Prviput decide whether closing exits the whole application or
' counts as finished setup.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common

Public NotInheritable Class frmBaseInst
    ''' <summary>
    ''' Win32 class-style bit OR-ed into CreateParams.ClassStyle so the window gets a drop shadow.
    ''' </summary>
    Private Const CS_DROPSHADOW As Integer = 131072
    ''' <summary>
    ''' Single live form returned by Instance; the Disposed handler clears it so the next Instance
    ''' call builds a new form instead of returning a disposed one.
    ''' </summary>
    Shared m_instance As frmBaseInst
    ''' <summary>
    ''' Animated wait cursor loaded in Load from dargo.ani; the button handlers and NadjiServere
    ''' swap it in during long SQL Server work and reset to Cursors.Default afterwards. Being
    ''' shared, each Load replaces it.
    ''' </summary>
    Shared Public anycursor As AniCursor = Nothing


    ''' <summary>
    ''' True only for the NT platform at version 5.1 or later; e.g. version 6.1 compares greater and
    ''' passes, while 5.0 compares lower and fails.
    ''' </summary>
    Public Shared Function DropShadowSupported() As Boolean
        Dim OS As OperatingSystem = Environment.OSVersion
        Return (OS.Platform = PlatformID.Win32NT And OS.Version.CompareTo(New Version(5, 1, 0, 0)) >= 0)
    End Function
    ''' <summary>
    ''' Windows Forms reads this when the window handle is created, so the shadow bit has to be
    ''' added here rather than after the form is shown.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim result As CreateParams = MyBase.CreateParams
            If DropShadowSupported() Then
                result.ClassStyle = result.ClassStyle Or CS_DROPSHADOW
            End If
            Return result
        End Get
    End Property

    ''' <summary>
    ''' Creates the form lazily on first access; later accesses activate the existing form and
    ''' return it.
    ''' </summary>
    Public Shared ReadOnly Property Instance As frmBaseInst
        Get
            If m_instance Is Nothing Then
                m_instance = New frmBaseInst()
            Else
                m_instance.Activate()
            End If
            Return m_instance
        End Get
    End Property

    Public Shared Label1Text As String
    Public Shared textbox1Text As String
    Public Shared Label3text As String

    ''' <summary>
    ''' Connection string built by SloziString; PromjeniConnString copies it into settings and
    ''' AttachDatabaseFile derives its master connection from it, so SloziString has to run before
    ''' both.
    ''' </summary>
    Dim NoviConString As String
    ''' <summary>
    ''' Database folder on the working directory's drive root, substituted for "D:" in the creation
    ''' script by NadjiServere.
    ''' </summary>
    Dim Direktorij As String
    ''' <summary>
    ''' Working directory captured at load; all the SQL scripts are read from it.
    ''' </summary>
    Dim GLDIR As String
    ''' <summary>
    ''' Holds the SQLDataBase.sql text after NadjiServere, which CreateDB runs; CreateTB then
    ''' overwrites it with each of its three scripts in turn.
    ''' </summary>
    Dim dbstring As String = String.Empty
    Dim ServerILIClient As Boolean = True
    ''' <summary>
    ''' When True, FormClosing exits the application instead of saving the licence row, and Timer1
    ''' closes the form once it has faded out.
    ''' </summary>
    Dim closeapp As Boolean = False
    ''' <summary>
    ''' Passed to Generator together with the two hashes when the registration code is built.
    ''' </summary>
    Dim Verzija As Integer = 100
    Dim s As String
    Dim sh As String
    Dim dh As String
    Dim ds As String
    ''' <summary>
    ''' Now.Ticks as a zero-padded 25-character string, set by kodiraj and stored in
    ''' clsConfig.DatumTiks.
    ''' </summary>
    Dim datumticks As String
    ''' <summary>
    ''' Copied into clsConfig.BrDana and clsConfig.BrPokretanja by UpisiPodatke.
    ''' </summary>
    Dim BrojPreostalihDana As Integer = 30
    Dim BrojPreostalihPokretanja As Integer = 50

    Private Sub frmLoader_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        m_instance = Nothing
    End Sub

    ''' <summary>
    ''' With closeapp set, marks setup as not done, writes the config file and exits. Otherwise, in
    ''' server mode, it computes the registration code with kodiraj and stores the computer name and
    ''' the upper-cased RegNo in the first tblLic row, inserting one when the table is empty. Any
    ''' failure marks setup not done and exits the application.
    ''' </summary>
    Private Sub frmLoader_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try

            If closeapp Then
                clsConfig.Prviput = True
                clsConfig.UpisiFile()
                System.Windows.Forms.Application.Exit()
            Else
                If rbServer.Checked Then
                    kodiraj()
                    clsConfig.Server = rbServer.Checked
                    ' The Fill relies on the connection string already stored by
                    ' PromjeniConnString, so tblLic is read from the chosen server.
                    Me.TblLicTableAdapter1.Fill(Me.VelleLor_DatabaseDataSet.tblLic)
                    Me.BindingSource1.MoveFirst()
                    ' Taken before the count check; when tblLic is empty Current is Nothing, and
                    ' view is replaced by the newly added row below.
                    Dim view As DataRowView = DirectCast(Me.BindingSource1.Current, DataRowView)
                    If Me.BindingSource1.Count < 1 Then
                        Me.BindingSource1.AddNew()
                        view = DirectCast(Me.BindingSource1.Current, DataRowView)
                        view(1) = My.Computer.Name
                        view(2) = clsConfig.RegNo.ToUpper
                        ' EndEdit commits the edited row to the DataTable so the following Update
                        ' sends it to the server.
                        Me.BindingSource1.EndEdit()
                        Me.TblLicTableAdapter1.Update(Me.VelleLor_DatabaseDataSet.tblLic)
                        clsConfig.UpisiFile()
                    Else
                        view(1) = My.Computer.Name
                        view(2) = clsConfig.RegNo.ToUpper
                        Me.BindingSource1.EndEdit()
                        Try
                            ' A failed update of the existing row is treated as fatal: the message
                            ' is shown, setup is marked not done and the application exits.
                            Me.TblLicTableAdapter1.Update(Me.VelleLor_DatabaseDataSet.tblLic)
                            clsConfig.UpisiFile()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                            clsConfig.Prviput = True
                            clsConfig.UpisiFile()
                            closeapp = True
                            System.Windows.Forms.Application.Exit()
                        End Try
                    End If

                End If

                ' Also reached in client mode, where nothing is saved in this handler.
                MsgBox(My.Resources.Jezik.Configuration)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            closeapp = True
            clsConfig.Prviput = True
            clsConfig.UpisiFile()
            System.Windows.Forms.Application.Exit()
        End Try

    End Sub

    ''' <summary>
    ''' The database folder sits at the root of the working directory's drive. C:\Apps\VELLELOR gives
    ''' C:\VELLELORDatabase\; GetDirectoryRoot already ends in "\". Failures to create it are ignored.
    ''' </summary>
    Private Sub Me_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Captured once, so script paths built from it stay fixed even if the working directory
        ' changes later.
        GLDIR = IO.Directory.GetCurrentDirectory
        Direktorij = IO.Directory.GetDirectoryRoot(IO.Directory.GetCurrentDirectory)
        Try
            Direktorij += "VELLELORDatabase\"
            If Not System.IO.Directory.Exists(Direktorij) Then
                System.IO.Directory.CreateDirectory(Direktorij)
            End If
        Catch ex As Exception

        End Try


        ' Relative path, so the cursor file is looked up in the working directory.
        anycursor = New AniCursor("dargo.ani")
        TextBox1.Text = My.Resources.Jezik.txChoose
        btnCreate.Text = My.Resources.Jezik.Kreiraj
        btnAttach.Text = My.Resources.Jezik.Dodaj
        btnCancel.Text = My.Resources.Jezik.ToolTipOdustani
        BorderGroup1.Text = My.Resources.Jezik.InstallDB
        Me.Text = My.Resources.Jezik.InstallDB
        Label1.Text = My.Resources.Jezik.NazivServera
        Label4.Text = My.Resources.Jezik.KorisnickoIme
        Label5.Text = My.Resources.Jezik.Zaporka
        RadioButton2.Text = My.Resources.Jezik.AutorSQL
        RadioButton1.Text = My.Resources.Jezik.AutorWind


        ' Replaces the InstallDB caption set above on the same group box.
        BorderGroup1.Text = My.Resources.Jezik.configuration2


    End Sub

#Region "AnimacijaForme"
    ''' <summary>
    ''' Fades in by 0.01 per tick, about a hundred ticks from fully transparent; Shown starts this
    ''' timer.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Me.Opacity += 0.01
        If Me.Opacity = 1 Then
            Timer2.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Fades out by the same step; the form is closed at the end only when closeapp is set.
    ''' Exceptions from the opacity change are swallowed.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            Me.Opacity -= 0.01
            If Me.Opacity < 0.01 Then
                Timer1.Enabled = False
                If closeapp Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Starts the fade-in, then creates a Reports form over a new, empty dataset with the arguments
    ''' -1, 1 and two empty strings and shows it hidden.
    ''' </summary>
    Private Sub frmLoader_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer2.Enabled = True
        Dim ds As New VELLELOR_DatabaseDataSet
        Dim repof As New Reports(ds, -1, 1, "", "")
        repof.Visible = False
        repof.Show()
    End Sub

#Region "Baza podataka"
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub


    ''' <summary>
    ''' Attaches the given .mdf under DatabaseName through a connection to master, switches it to
    ''' the simple recovery model, then saves the connection and closes the form. Any failure leaves
    ''' the form open with the attach error text and setup not marked done.
    ''' </summary>
    Public Sub AttachDatabaseFile(FullPathFileName As String, DatabaseName As String)
        Dim name As String = TryCast(cbServers.SelectedItem, String)
        Dim sql As String = ""
        ' The database does not exist yet, so the attach connects to master.
        Dim MDFBuilder As New SqlConnectionStringBuilder(NoviConString)
        MDFBuilder.InitialCatalog = "master"
        Dim MDFConString As String = MDFBuilder.ConnectionString
        Dim sqlConn As SqlClient.SqlConnection = Nothing
        Try
            ' Brackets in the name are doubled so it stays one identifier, and quotes in the path
            ' are doubled inside the N'' literal, e.g. C:\Data\O'Hara.mdf becomes
            ' N'C:\Data\O''Hara.mdf'.
            sql = "CREATE DATABASE [" + DatabaseName.Replace("]", "]]") + _
                    "] ON ( FILENAME = N'" & FullPathFileName.Replace("'", "''") & "' ) FOR ATTACH"

            Dim dbFileName() As String = {"", ""}
            Dim dr As SqlClient.SqlDataReader = Nothing
            Dim rowCount As Integer = 0
            Dim sqlCmd As SqlClient.SqlCommand

            sqlConn = New SqlClient.SqlConnection(MDFConString)
            sqlConn.Open()

            sqlCmd = sqlConn.CreateCommand
            ' 600 seconds, against the 30-second default of SqlCommand.
            sqlCmd.CommandTimeout = 10 * 60
            sqlCmd.CommandText = sql
            ' On a SqlException the connection is reopened if it dropped and the same statement
            ' runs once more; a second failure falls through to the outer catch.
            Try
                sqlCmd.ExecuteNonQuery()
            Catch ex As SqlClient.SqlException
                If sqlConn.State <> ConnectionState.Open Then sqlConn.Open()
                sqlCmd.ExecuteNonQuery()
            End Try
            Try
                ' Reuses the same command object, so the retry in the catch below reruns this
                ' ALTER rather than the attach.
                sqlCmd.CommandText = "ALTER DATABASE [" & DatabaseName.Replace("]", "]]") & "] SET RECOVERY SIMPLE "
                sqlCmd.ExecuteNonQuery()
            Catch ex As SqlClient.SqlException
                If sqlConn.State <> ConnectionState.Open Then sqlConn.Open()
                sqlCmd.ExecuteNonQuery()
            End Try
            ' Reached only when both statements succeeded; Me.Close then leads into FormClosing,
            ' which in server mode writes the licence row.
            clsConfig.Prviput = False
            PromjeniConnString()
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            TextBox1.Text = My.Resources.Jezik.txErrorDodaj

        Finally
            ' Disposes the connection on success and failure alike.
            If sqlConn IsNot Nothing Then sqlConn.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Example: server PC1\SQLEXPRESS with RadioButton1 checked gives Data
    ''' Source=PC1\SQLEXPRESS;Initial Catalog=VELLELOR_Database;Integrated Security=True, which
    ''' PromjeniConnString then stores everywhere.
    ''' </summary>
    Public Sub SloziString()
        Dim ConString As New SqlConnectionStringBuilder()
        'Sources of Data, Authentication - NT or SQL Server and Integrated Security or user / password
        ConString("Data source") = cbServers.Text
        ' Catalog: Initial database
        ConString("Initial Catalog") = "VELLELOR_Database"

        ' RadioButton1 picks Windows authentication; otherwise TextBox3 and TextBox4 supply the
        ' SQL login, the same choice the SMO helpers make.
        If RadioButton1.Checked Then
            ConString("Integrated Security") = True
        Else
            ConString("User ID") = TextBox3.Text
            ConString("Password") = TextBox4.Text
        End If

        Try
            NoviConString = ConString.ConnectionString
            PromjeniConnString()
        Catch ex As Exception
            ' A failure only shows a message; NoviConString and the settings then keep their
            ' earlier values.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' XOR with 33 is its own inverse, so applying this twice returns the input; e.g. "A" (65)
    ''' becomes "`" (96) and back.
    ''' </summary>
    Function Ksoriraj(ByVal str As String) As String
        ' Maskiranje stringa XOR operatorom (isključivi ILI):
        ' svaki znak se kombinira s brojem 33.

        Dim i As Integer
        Dim Ksorirano As String

        For i = 0 To str.Length - 1
            Ksorirano = Ksorirano & Chr(Asc(str.Substring(i, 1)) Xor 33)
        Next

        Return Ksorirano
    End Function

    ''' <summary>
    ''' The same string goes to three settings and two clsConfig fields. The dataset designer's
    ''' table adapters read VELLELOR_DatabaseConnectionString, so it must be updated before any Fill
    ''' against the new server.
    ''' </summary>
    Public Sub PromjeniConnString()
        My.Settings.ConnLocal = NoviConString
        My.Settings.ConnString = NoviConString
        My.Settings.Item("VELLELOR_DatabaseConnectionString") = My.Settings.ConnString
        ' Persists the three settings at once, so they stay even if a later setup step fails.
        My.Settings.Save()

        clsConfig.ConnL = NoviConString
        clsConfig.ConnS = NoviConString
    End Sub


    ''' <summary>
    ''' Creates the database by running dbstring on the server connection, then builds its schema
    ''' with CreateTB and marks setup done only if both succeed. dbstring is filled by NadjiServere,
    ''' which runs on the first click of the server list.
    ''' </summary>
    Private Sub CreateDB()
        Try
            TextBox1.Text = My.Resources.Jezik.txKreiramBazu
            Dim Name As String = cbServers.Text
            Dim srv As Server
            Dim db As Database
            If Name Is Nothing Then
                ' With no name the SMO Server targets the local default instance.
                srv = New Server()
            Else
                srv = New Server(Name)
            End If
            ' Same authentication choice as SloziString, so SMO and the saved connection string
            ' log in the same way.
            srv.ConnectionContext.LoginSecure = RadioButton1.Checked
            If Not srv.ConnectionContext.LoginSecure Then
                srv.ConnectionContext.Login = TextBox3.Text
                srv.ConnectionContext.Password = TextBox4.Text
            End If
            db = srv.Databases("VELLELOR_Database")
            ' Runs on the server connection rather than inside a database, since this script is
            ' what creates the database.
            srv.ConnectionContext.ExecuteNonQuery(dbstring)

            CreateTB()
            clsConfig.Prviput = False
            PromjeniConnString()
            My.Settings.Save()
            Me.Cursor = Cursors.Default
            Me.Close()
        Catch ex As Exception
            ' A CreateTB failure is rethrown into this catch, so Prviput stays unchanged and the
            ' form stays open.
            TextBox1.Text = My.Resources.Jezik.txErrorKreiranje
        End Try

    End Sub

    ''' <summary>
    ''' Inserts three user groups through the designer table adapter, which uses the connection
    ''' string PromjeniConnString stored. Administrator gets True for all six flags; User and
    ''' Supervizor differ from it only by False in the first.
    ''' </summary>
    Private Sub InsertUserGroups()
        Dim ap As New VELLELOR_DatabaseDataSetTableAdapters.tblUserGroupsTableAdapter
        Dim u As New VELLELOR_DatabaseDataSet.tblUserGroupsDataTable
        u.AddtblUserGroupsRow("Administrator", True, True, True, True, True, True)
        u.AddtblUserGroupsRow("User", False, True, True, True, True, True)
        u.AddtblUserGroupsRow("Supervizor", False, True, True, True, True, True)
        ap.Update(u)
    End Sub

    ''' <summary>
    ''' Order matters: tables, then views, then procedures, then the user groups, then the two setup
    ''' dialogs. Errors go to TextBox1 and are rethrown, so CreateDB stops without marking setup done.
    ''' </summary>
    Private Sub CreateTB()
        Try
            Dim Name As String = cbServers.Text
            Dim srv As Server
            Dim db As Database
            If Name Is Nothing Then
                srv = New Server()
            Else
                srv = New Server(Name)
            End If
            srv.ConnectionContext.LoginSecure = RadioButton1.Checked
            If Not srv.ConnectionContext.LoginSecure Then
                srv.ConnectionContext.Login = TextBox3.Text
                srv.ConnectionContext.Password = TextBox4.Text
            End If
            db = srv.Databases("VELLELOR_Database")
            ' A missing script file throws here and aborts setup through the rethrow below.
            Dim streader As IO.StreamReader = New IO.StreamReader(GLDIR + "\SQLQueryTables.sql")
            dbstring = streader.ReadToEnd
            streader.Close()
            ' db is the database found by name above; if no VELLELOR_Database exists yet, db is
            ' Nothing and this call throws.
            db.ExecuteNonQuery(dbstring)
            Dim streader2 As IO.StreamReader = New IO.StreamReader(GLDIR + "\SQLQueryViews.sql")
            dbstring = streader2.ReadToEnd()
            streader2.Close()
            db.ExecuteNonQuery(dbstring)
            Dim streader3 As IO.StreamReader = New IO.StreamReader(GLDIR + "\SQLQueryProc.sql")
            dbstring = streader3.ReadToEnd()
            streader3.Close()
            db.ExecuteNonQuery(dbstring)
            InsertUserGroups()
            ' Both dialogs are modal, so setup continues only after the user closes each in turn.
            Dim AddfrmFoundOsnovno As frmInstOsnovno = New frmInstOsnovno
            AddfrmFoundOsnovno.ShowDialog()
            Dim Addfrm As frmInstAdmin = New frmInstAdmin
            Addfrm.ShowDialog()

        Catch ex As Exception
            TextBox1.Text = My.Resources.Jezik.txErrorKreiranje
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' Saves the connection from the current inputs, then lets PostojiLiBaza decide: 1 creates the
    ''' database, 0 closes the form keeping the existing one, 3 leaves the form open with the error
    ''' shown.
    ''' </summary>
    Private Sub btnCreateDB_Click(sender As System.Object, e As System.EventArgs) Handles btnCreate.Click
        Try
            SloziString()
            Me.Cursor = anycursor.Cursor
            Dim postoji As Integer = PostojiLiBaza()
            Select Case postoji
                Case 1

                    ' Checked after PostojiLiBaza, so an empty server name is rejected here only
                    ' when that call returned 1.
                    If cbServers.Text = "" Then
                        TextBox1.Text = My.Resources.Jezik.txNemaServera & vbLf & My.Resources.Jezik.txChoose
                        Exit Sub
                    End If
                    TextBox1.Text = My.Resources.Jezik.txKreiramBazu
                    CreateDB()

                Case 0
                    Me.Cursor = Cursors.Default
                    Me.Close()

            End Select

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Also runs on the early Exit Sub, so the cursor is always restored.
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Same decision as the create button, but on 1 asks for an .mdf file and attaches it instead
    ''' of running the creation scripts.
    ''' </summary>
    Private Sub AttachBase(sender As Object, e As EventArgs) Handles btnAttach.Click
        Try
            Me.Cursor = anycursor.Cursor
            SloziString()
            Dim postoji As Integer = PostojiLiBaza()
            Select Case postoji
                Case 1
                    If cbServers.Text <> "" Then
                        ' SelectedItem is used here, so a server typed into the box rather than
                        ' picked from the list gives Nothing and the Server is built without a
                        ' name.
                        Dim name As String = TryCast(cbServers.SelectedItem, String)
                        Dim srv As Server
                        If name Is Nothing Then
                            srv = New Server()
                        Else
                            srv = New Server(name)
                        End If
                        srv.ConnectionContext.LoginSecure = RadioButton1.Checked
                        If Not srv.ConnectionContext.LoginSecure Then
                            srv.ConnectionContext.Login = TextBox3.Text
                            srv.ConnectionContext.Password = TextBox4.Text
                        End If
                        ' Opening of the File 
                        OpenFileDialog1.InitialDirectory = "c:\"
                        ' Only a file named VELLELOR_Database_Data.mdf can be picked. A cancelled
                        ' dialog leaves FileName empty, so no attach is attempted.
                        OpenFileDialog1.Filter = "mdf file (VELLELOR_Database_Data.mdf)|VELLELOR_Database_Data.mdf"
                        OpenFileDialog1.FilterIndex = 2
                        OpenFileDialog1.RestoreDirectory = True
                        OpenFileDialog1.FileName = ""
                        OpenFileDialog1.ShowDialog()
                        Dim mdffilename As String = OpenFileDialog1.FileName

                        'File Opened - Now use File Path to locate MDF 
                        'Call Attach Function 
                        If mdffilename <> "" Then
                            AttachDatabaseFile(mdffilename, "VELLELOR_Database")
                        End If
                    Else
                        TextBox1.Text = My.Resources.Jezik.txNemaServera & vbLf & My.Resources.Jezik.txChoose
                    End If

                Case 0
                    Me.Cursor = Cursors.Default
                    Me.Close()
            End Select


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills the server list from SQL Server enumeration and loads SQLDataBase.sql into dbstring
    ''' for CreateDB; it runs only while the list is empty.
    ''' </summary>
    Private Sub NadjiServere()

        Try
            TextBox1.Text = My.Resources.Jezik.txTrazimSQL
            Me.Cursor = anycursor.Cursor
            Dim dataSourceTable As DataTable = SmoApplication.EnumAvailableSqlServers()
            Dim Enumerator As SqlDataSourceEnumerator = SqlDataSourceEnumerator.Instance

            Dim row As DataRow

            For Each row In dataSourceTable.Rows
                ' row(0) is the first column of the SMO enumeration table, the server name.
                cbServers.Items.Add(row(0))
            Next
            Dim sr As IO.StreamReader = New IO.StreamReader(GLDIR + "\SQLDataBase.sql")
            dbstring = sr.ReadToEnd()
            sr.Close()
            ' Every "D:" in the script is replaced by the database folder built in Load, for
            ' example C:\VELLELORDatabase\.
            dbstring = dbstring.Replace("D:", Direktorij)
            Me.Cursor = Cursors.Default
            TextBox1.Text = My.Resources.Jezik.txChoose
        Catch ex As Exception
            ' On failure the full exception text, stack trace included, replaces the status; the
            ' cursor is not reset here, but cbServers_Click does it after the call.
            TextBox1.Text = ex.ToString
        Finally

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Sets closeapp before Close so FormClosing exits the application instead of saving anything;
    ''' the fade-out timer is started too.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        closeapp = True
        Timer1.Enabled = True
        Me.Close()


    End Sub

    ''' <summary>
    ''' Enumerates only while the list is empty, so later clicks neither repeat the slow search nor
    ''' add duplicate entries.
    ''' </summary>
    Private Sub cbServers_Click(sender As System.Object, e As System.EventArgs) Handles cbServers.Click
        If cbServers.Items.Count = 0 Then
            TextBox1.Text = My.Resources.Jezik.txTrazimSQL
            NadjiServere()
            Me.Cursor = Cursors.Default
        End If

    End Sub



    ''' <summary>
    ''' Returns 1 when there is no VELLELOR_Database, or when the user confirms twice and it is dropped.
    ''' Returns 0 when the user keeps the existing database; the connection is then saved and setup
    ''' is marked done. Returns 3 on any failure. Callers create or attach only on 1.
    ''' </summary>
    Public Function PostojiLiBaza() As Integer
        ' Starts at 1 so a server reached without that database returns 1.
        Dim BrojGrana As Integer = 1
        Try
            Dim s As String = cbServers.Text
            Dim srv As Server
            Dim dbName As Database
            If s Is Nothing Then
                srv = New Server()
            Else
                srv = New Server(s)
            End If
            srv.ConnectionContext.LoginSecure = RadioButton1.Checked
            If Not srv.ConnectionContext.LoginSecure Then
                srv.ConnectionContext.Login = TextBox3.Text
                srv.ConnectionContext.Password = TextBox4.Text
            End If
            dbName = srv.Databases("VELLELOR_Database")
            If dbName IsNot Nothing Then
                ' Yes on the first question leads to a second confirmation; only Yes twice drops
                ' the database.
                If MessageBox.Show(My.Resources.Jezik.txBazaPostoji, "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Me.Refresh()
                    Try

                        If MessageBox.Show(My.Resources.Jezik.JeSiLiSiguran, "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            dbName.Drop()
                            BrojGrana = 1

                        Else
                            ' Keeping the database at the second question saves the connection
                            ' without resetting BrDana and BrPokretanja, unlike the No branch
                            ' below.
                            clsConfig.Prviput = False
                            PromjeniConnString()
                            My.Settings.Save()
                            BrojGrana = 0
                        End If

                    Catch ex As Exception
                        ' A failed drop returns 3, so no creation or attach follows.
                        BrojGrana = 3
                        TextBox1.Text = My.Resources.Jezik.txErrorBrisanje
                    End Try
                Else
                    Me.Refresh()
                    'Preuzimam podatke za registraciju

                    clsConfig.Prviput = False
                    ' Counters are set to 30 days and 50 starts when the existing database is
                    ' kept.
                    clsConfig.BrDana = 30
                    clsConfig.BrPokretanja = 50
                    PromjeniConnString()
                    My.Settings.Save()
                    BrojGrana = 0
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            BrojGrana = 3
        End Try
        Return BrojGrana
    End Function

#Region "Kodiranje i upis registracije"
    ''' <summary>
    ''' Forces an immediate repaint so status text shows even while long SQL work blocks the UI
    ''' thread.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the two inputs of the registration code, oEncrypt.EncryptMD5 of the current ticks and
    ''' oEncrypt.EncryptMD5 of the EncryptSHA form of KratkiNazivFirme padded to 100 characters,
    ''' then passes them to UpisiPodatke.
    ''' </summary>
    Private Sub kodiraj()
        Try
            Me.TblVELLELOROsnovnoTableAdapter.Fill(Me.VelleLor_DatabaseDataSet.tblVELLELOROsnovno)
            Dim dat As DateTime = Now
            datumticks = dat.Ticks
            ' Adds 25 minus the length in zeros, so the result is 25 characters; an 18-digit tick
            ' count gets seven zeros.
            For i As Int16 = 0 To 24 - datumticks.Length
                datumticks = "0" & datumticks
            Next
            ' First throws on an empty tblVELLELOROsnovno. The message box then shows, UpisiPodatke is
            ' skipped, and RegNo keeps its earlier value. A row must therefore have been stored
            ' during CreateTB.
            Dim duzina As Integer = VelleLor_DatabaseDataSet.tblVELLELOROsnovno.First.KratkiNazivFirme.Length

            ' ds becomes the name length as three digits, e.g. 7 gives "007" and 42 gives "042";
            ' lengths of 100 or more stay as they are.
            ds = duzina

            If duzina < 100 Then
                ds = "0" & ds
                If duzina < 10 Then
                    ds = "0" & ds
                End If

            End If

            Dim k As Integer = 0
            s = VelleLor_DatabaseDataSet.tblVELLELOROsnovno.First.KratkiNazivFirme.ToString
            If duzina < 100 Then

                ' Appends digits cycling 0 to 9 until the text is 100 characters; "ABC" gets 97
                ' digits, nine full 0 to 9 runs then 0123456.
                For i As Integer = duzina To 99
                    s = s & k
                    k += 1
                    If k > 9 Then
                        k = 0
                    End If
                Next
            End If

            ' s is overwritten with its SHA form, and sh is derived from that result, not from the
            ' padded name.
            s = oEncrypt.EncryptSHA(s)
            sh = oEncrypt.EncryptMD5(s)
            dh = oEncrypt.EncryptMD5(datumticks)
            UpisiPodatke()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Turns the two hashes and Verzija into RegNo via Generator and fills the related clsConfig
    ''' fields; nothing is written to file here, as FormClosing calls UpisiFile after saving tblLic.
    ''' </summary>
    Private Sub UpisiPodatke()
        Try
            ' NazivFirme receives the computer name, not KratkiNazivFirme.
            clsConfig.NazivFirme = My.Computer.Name
            clsConfig.DatumTiks = datumticks
            Dim k As New Generator(dh, sh, Verzija)
            Dim regno As String = k.createKod()
            clsConfig.RegNo = regno
            clsConfig.BrDana = BrojPreostalihDana
            clsConfig.BrPokretanja = BrojPreostalihPokretanja
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' One handler for both buttons; pnlServer is enabled only while RadioButton2 is checked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        pnlServer.Enabled = RadioButton2.Checked
    End Sub
#Region "Client Server"

    ''' <summary>
    ''' Shows the client panel or the create panel and persists the mode at once in
    ''' My.Settings.Client and clsConfig.Server.
    ''' </summary>
    Private Sub rbServer_Client_CheckedChanged(sender As Object, e As EventArgs) Handles rbClient.CheckedChanged, rbServer.CheckedChanged
        pnlSerCli.Visible = rbClient.Checked
        pnlCreate.Visible = rbServer.Checked

        My.Settings.Client = rbClient.Checked
        clsConfig.Server = rbServer.Checked
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Client-mode confirm: builds the connection, requires a server name, and closes with setup
    ''' marked done only when PostojiLiBazaClient returns 1; any other result leaves the form open.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try

            Dim status As Integer = 3

            Me.Cursor = anycursor.Cursor
            SloziString()

            If cbServers.Text = "" Then
                TextBox1.Text = My.Resources.Jezik.ServerToolTip
                MsgBox(My.Resources.Jezik.ServerToolTip)
                Exit Sub
            End If
            clsConfig.Server = rbServer.Checked
            status = PostojiLiBazaClient()
            Select Case status
                Case 1
                    My.Settings.Save()
                    clsConfig.Prviput = False
                    Me.Cursor = Cursors.Default
                    clsConfig.UpisiFile()
                    Me.Close()

            End Select
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 only when the database exists and ProcitajKod registers this client; every
    ''' failure, including a missing database, returns 3, so 0 is never returned.
    ''' </summary>
    Public Function PostojiLiBazaClient() As Integer
        Dim BrojGrana As Integer = 0
        Try
            Dim s As String = cbServers.Text
            Dim srv As Server
            Dim dbName As Database
            If s Is Nothing Then
                srv = New Server()
            Else
                srv = New Server(s)
            End If
            srv.ConnectionContext.LoginSecure = RadioButton1.Checked
            If Not srv.ConnectionContext.LoginSecure Then
                srv.ConnectionContext.Login = TextBox3.Text
                srv.ConnectionContext.Password = TextBox4.Text
            End If
            dbName = srv.Databases("VELLELOR_Database")
            If dbName IsNot Nothing Then
                ' Has to come before ProcitajKod, whose table adapter reads the stored connection
                ' string.
                PromjeniConnString()
                If ProcitajKod() Then
                    BrojGrana = 1
                Else
                    BrojGrana = 3
                End If
            Else
                MsgBox(My.Resources.Jezik.ClientNoBase)
                BrojGrana = 3
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            BrojGrana = 3
        End Try
        Return BrojGrana

    End Function

    ''' <summary>
    ''' Takes RegNo from the first tblLic row and admits a new client only while the row count is
    ''' below clsConfig.BrojLicenci: with 5 licences, 4 rows lets this one in and 5 rows refuses. A
    ''' licence count of 0 or less refuses multi-user use. An empty tblLic makes First throw, which
    ''' PostojiLiBazaClient turns into 3.
    ''' </summary>
    Public Function ProcitajKod() As Boolean
        Dim status As Boolean = False

        Me.TblLicTableAdapter1.Fill(Me.VelleLor_DatabaseDataSet.tblLic)
        Dim regno As String = Me.VelleLor_DatabaseDataSet.tblLic.First.Identitet.ToUpper
        clsConfig.RegNo = regno
        Dim verzijaPrograma As String = clsConfig.Verzija
        Dim brlicenci As Integer = clsConfig.BrojLicenci
        If brlicenci > 0 Then
            If Me.VelleLor_DatabaseDataSet.tblLic.Count >= brlicenci Then
                MsgBox(My.Resources.Jezik.ClientNoClients)
            Else
                UpisiClientaUBazu()
                ' RegNo is set again to the first row's Identitet after the client row is added.
                clsConfig.RegNo = regno
                status = True
            End If
        Else
            MsgBox(My.Resources.Jezik.ClientNoMulti)
            status = False
        End If
        Return status

    End Function


    ''' <summary>
    ''' Draws codes from clsConfig.KreiranjeClientKoda until one is not already in tblLic, then
    ''' inserts a row with the computer name and that code.
    ''' </summary>
    Public Sub UpisiClientaUBazu()
        Dim ide As String = ""
        Dim view As DataRowView
        Do

            ide = clsConfig.KreiranjeClientKoda

        Loop While Me.BindingSource1.Find(Me.VelleLor_DatabaseDataSet.tblLic.IdentitetColumn.ColumnName, ide) >= 0

        Me.BindingSource1.AddNew()
        view = DirectCast(Me.BindingSource1.Current, DataRowView)
        view(1) = My.Computer.Name
        view(2) = ide

        Me.BindingSource1.EndEdit()
        ' Inserts the new row on the server; a failure here is not caught and reaches
        ' PostojiLiBazaClient, which returns 3.
        Me.TblLicTableAdapter1.Update(Me.VelleLor_DatabaseDataSet.tblLic)
        Try
            clsConfig.NazivFirme = My.Computer.Name
            ' Prviput is only set in memory here; btnOK_Click writes the config file with
            ' UpisiFile.
            clsConfig.Prviput = False
            My.Settings.Save()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

#End Region
#End Region

End Class
