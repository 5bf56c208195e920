Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class clsSecurity

    '**********************************
    Private m_Autoriziran As Boolean
    Private m_UserName As String
    Private m_UserFullName As String
    Private m_UserPass As String
    Private m_UserGroup As String
    ''' <summary>
    ''' Held as strings; UserID and UserGroupID convert them with CLng when read.
    ''' </summary>
    Private m_UserID As String
    Private m_UserGroupID As String
    Private m_NotActive As Boolean
    Private m_ID As Long
    Private m_language As String
    ''' <summary>
    ''' Starts True and is set False by NemaServera. LoginOK picks its path from My.Settings.Server,
    ''' not from this field.
    ''' </summary>
    Private m_Server As Boolean = True
    '**********************************


    Public ReadOnly Property Language() As String
        Get
            Language = m_language
        End Get
    End Property

    Public ReadOnly Property ID() As Long
        Get
            ID = m_ID
        End Get
    End Property

    Public ReadOnly Property NotActive() As Boolean
        Get
            NotActive = m_NotActive
        End Get
    End Property

    Public ReadOnly Property UserID() As Long
        Get
            UserID = CLng(m_UserID)
        End Get
    End Property
    Public ReadOnly Property UserGroupID() As Long
        Get
            UserGroupID = CLng(m_UserGroupID)
        End Get
    End Property

    Public ReadOnly Property Autoriziran() As Boolean
        Get
            ' Each read reruns the whole login, so set UserName and UserPass first. Every access
            ' queries the database or reloads the XML file.
            Call LoginOK()
            Autoriziran = m_Autoriziran
        End Get

    End Property
    Public WriteOnly Property UserName() As String
        Set(ByVal Value As String)
            m_UserName = Value
        End Set
    End Property
    Public WriteOnly Property UserPass() As String
        Set(ByVal Value As String)
            ' Kept only in hashed form: the value is trimmed, passed through oEncrypt.EncryptSHA
            ' and then EncryptMD5. Both login paths compare this result with the stored password
            ' column.
            m_UserPass = oEncrypt.EncryptMD5(oEncrypt.EncryptSHA(Trim(Value)))
        End Set
    End Property
    Public ReadOnly Property UserFullName() As String
        Get
            UserFullName = m_UserFullName
        End Get
    End Property
    Public ReadOnly Property UserGroup() As String
        Get
            UserGroup = m_UserGroup
        End Get
    End Property
    Public Property Server() As Boolean
        Get
            Server = m_Server
        End Get
        Set(ByVal Value As Boolean)
            m_Server = Value
        End Set
    End Property
    ''' <summary>
    ''' Fills the user fields and frmPocetna's permission flags from the matching row. Callers read
    ''' the outcome from m_Autoriziran and m_NotActive.
    ''' </summary>
    Private Function LoginOK() As Boolean


        Dim m As SqlClient.SqlDataReader
        If My.Settings.Server Then

            Dim Conn As New SqlClient.SqlConnection(My.Settings.ConnString)

            Dim Comm As SqlClient.SqlCommand
            Dim stSql As String = Nothing
            Comm = New SqlClient.SqlCommand()

            Try
                Conn.Open()
                Comm.Connection = Conn
                ' Reset before the query so that when no row matches, the user stays unauthorised.
                m_Autoriziran = False

                ' The loop reads columns by index (0 ID_Djelatnik, 1 ImePrezime, 2 ID_UserGroup, 3
                ' Aktivan, 4 Jezik, 5 UserGroup, 6–11 permission flags). Changing the SELECT list
                ' means changing those indexes too.
                Comm.CommandText = "SELECT dbo.tblAppUsers.ID_Djelatnik, dbo.tblAppUsers.Ime + N' ' + dbo.tblAppUsers.Prezime AS ImePrezime, dbo.tblAppUsers.ID_UserGroup, dbo.tblAppUsers.Aktivan, dbo.tblAppUsers.Jezik, tblUserGroups.UserGroup, tblUserGroups.Administracija, tblUserGroups.Pregled, tblUserGroups.Izmjena, tblUserGroups.Dodavanje, tblUserGroups.Brisanje, tblUserGroups.Izvjestaji FROM tblAppUsers INNER JOIN tblUserGroups ON tblAppUsers.ID_UserGroup = tblUserGroups.ID_UserGroup WHERE (dbo.tblAppUsers.username = @username) AND (dbo.tblAppUsers.password = @password)"
                ' If the properties were never set, empty strings are sent in place of Nothing.
                Comm.Parameters.AddWithValue("@username", If(m_UserName, String.Empty))
                Comm.Parameters.AddWithValue("@password", If(m_UserPass, String.Empty))
                Comm.CommandType = CommandType.Text
                Dim res As IAsyncResult = Comm.BeginExecuteReader()
                ' EndExecuteReader waits for the command to finish, so this works as a synchronous
                ' read.
                m = Comm.EndExecuteReader(res)
                Using m
                    ' If several rows match, each one overwrites the fields, so the last row wins.
                    While m.Read()


                        ' Inactive account: only the full name is kept, and the method returns at
                        ' once. The Finally block still disposes the connection.
                        If m.GetValue(3) = False Then
                            m_UserFullName = m.GetValue(1).ToString
                            m_NotActive = True
                            m_Autoriziran = False
                            Conn.Close()
                            Exit Function
                        End If
                        m_NotActive = False
                        m_UserID = m.GetValue(0)
                        ' Also written to My.Settings, so the ID outlives this object.
                        My.Settings.UserID = m_UserID
                        m_UserFullName = m.GetValue(1).ToString
                        m_UserGroup = m.GetValue(5).ToString
                        m_UserGroupID = m.GetValue(2).ToString
                        m_language = m.GetValue(4).ToString
                        m_Autoriziran = True

                        ' Uses the default instance of frmPocetna, so the permission flags land
                        ' directly on that form.
                        frmPocetna.UserFullName = m.GetValue(1).ToString
                        frmPocetna.UserGroup = m.GetValue(5).ToString
                        frmPocetna.Administracija = m.GetValue(6)
                        frmPocetna.Pregled = m.GetValue(7)
                        frmPocetna.Izmjene = m.GetValue(8)
                        frmPocetna.Dodavanje = m.GetValue(9)
                        frmPocetna.Brisanje = m.GetValue(10)
                        frmPocetna.Izvjestaji = m.GetValue(11)

                    End While
                End Using


                Conn.Close()

            Catch e As Exception
                ' Any failure, such as an unreachable server, falls back to the local XML copy.
                Call NemaServera()
            Finally
                Conn.Dispose()
            End Try

        Else
            NemaServera()
        End If

    End Function
    ''' <summary>
    ''' Offline login against VELLELOR_DatabaseDataSet.xml in the current directory. It also sets
    ''' My.Settings.Server to False, so later LoginOK calls skip the database and come straight
    ''' here.
    ''' </summary>
    Private Function NemaServera() As Boolean
        m_Server = False
        My.Settings.Server = False

        Dim bsUserLogin, bsUserGroup As BindingSource
        Dim drvUser, drvUserGroup As DataRowView

        Dim ds As New VELLELOR_DatabaseDataSet
        ' Turned off so the two tables can be loaded one at a time from the same file without
        ' constraint checks failing.
        ds.EnforceConstraints = False

        ds.tblAppUsers.ReadXml("VELLELOR_DatabaseDataSet.xml")
        ds.tblUserGroups.ReadXml("VELLELOR_DatabaseDataSet.xml")

        bsUserLogin = New BindingSource()

        bsUserLogin.DataSource = ds
        bsUserLogin.DataMember = "tblAppUsers"
        ' Single quotes are doubled for the filter syntax; for example, the name a'b becomes
        ' username = 'a''b'.
        bsUserLogin.Filter = "username = '" & Replace(m_UserName, "'", "''") & "' AND password = '" & Replace(m_UserPass, "'", "''") & "'"
        ' With no match the user stays unauthorised, and m_NotActive keeps its previous value.
        If bsUserLogin.Count < 1 Then
            m_Autoriziran = False
            Exit Function
        End If
        ' Current is the first matching row and any further matches are ignored, whereas on the
        ' server path the last row wins.
        drvUser = bsUserLogin.Current
        bsUserGroup = New BindingSource()
        bsUserGroup.DataSource = ds
        bsUserGroup.DataMember = "tblUserGroups"
        ' The ID is appended without quotes, so the filter compares it as a number.
        bsUserGroup.Filter = "ID_userGroup = " & drvUser("ID_UserGroup")
        drvUserGroup = bsUserGroup.Current

        ' The name is set here and on frmPocetna before the active check, so an inactive user's
        ' name still reaches frmPocetna; the server path sets only m_UserFullName.
        m_UserFullName = drvUser("ImePrezime").ToString
        frmPocetna.UserFullName = drvUser("ImePrezime").ToString
        If drvUser("Aktivan") = False Then
            m_NotActive = True
            m_Autoriziran = False
            Exit Function

        Else
            m_NotActive = False
            ' Takes the first column of the tblAppUsers row as the user ID.
            m_UserID = drvUser(0)
            m_UserGroup = drvUserGroup("UserGroup")
            m_UserGroupID = (drvUser("ID_UserGroup"))
            m_language = drvUser("Jezik")
            m_Autoriziran = True
            frmPocetna.UserGroup = drvUserGroup("UserGroup")
            frmPocetna.Administracija = drvUserGroup("Administracija")
            frmPocetna.Pregled = drvUserGroup("Pregled")
            frmPocetna.Izmjene = drvUserGroup("Izmjena")
            frmPocetna.Dodavanje = drvUserGroup("Dodavanje")
            frmPocetna.Brisanje = drvUserGroup("Brisanje")
            frmPocetna.Izvjestaji = drvUserGroup("Izvjestaji")

        End If
    End Function

End Class
