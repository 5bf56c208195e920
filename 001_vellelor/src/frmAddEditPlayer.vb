' Adds or edits a player record and keeps a photo file named after the player in PLAYERPATH.
' PassData must be called before the form is used: it sets the mode, fills the controls from the
' stored row in Edit mode, and fills the country list. Save checks the name, the country and that
' the name is unique, then calls AddNewPlayer or UpdatePlayer. Those write through the Players
' object and then copy or rename the photo file. The fields lmode, lPlayerID, lPlayerName and
' lpicpath carry state between these steps.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports MyGeneration.dOOdads
Public Class frmAddEditPlayer
    ''' <summary>
    ''' Player key as text: "0" in Add mode, the loaded id in Edit mode, and the generated id after
    ''' an add.
    ''' </summary>
    Public lPlayerID As String
    ''' <summary>
    ''' Either "Edit" or "Add", set by PassData; chooses the calendar's start date, the
    ''' duplicate-name rule and which save routine runs.
    ''' </summary>
    Private lmode As String
    ''' <summary>
    ''' Path of a chosen photo that passed the size check; empty otherwise, so Save copies nothing.
    ''' </summary>
    Private lpicpath As String
    ''' <summary>
    ''' Name as loaded in Edit mode; used to spot a rename and to find the existing photo file.
    ''' </summary>
    Private lPlayerName As String
    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' In Add mode, Gender "M" or "F" fixes the gender buttons; any other value leaves both free
    ''' and unchecked.
    ''' </summary>
    Public Sub PassData(ByVal Mode As String, Optional ByVal PlayerID As Integer = 0, Optional ByVal Gender As String = "")
        Dim Countries As New Countries
        Dim mDate As String() = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}
        Dim lCountryID As Integer
        lmode = Mode
        If Mode = "Edit" Then
            With New Players
                .ConnectionString = dbConn
                .LoadByPrimaryKey(PlayerID)
                If .RowCount > 0 Then
                    txt_PlayerName.Text = .PlayerName
                    lPlayerName = .PlayerName
                    ' lCountryID stays 0 in Add mode or when no row is found, so normally no
                    ' country is preselected.
                    lCountryID = CInt(.CountryID)
                    If Trim("" & .Birthday) <> "" Then txt_Birthday.Text = DisplayDate(.Birthday)
                    ' Any stored value other than "M" shows as Female.
                    If .Gender = "M" Then
                        rdo_Male.Checked = True
                    Else
                        rdo_Female.Checked = True
                    End If
                    chk_Injured.Checked = (.Injure <> 0)
                    chk_retired.Checked = (.Retire <> 0)
                    ' The photo file name is the trimmed player name plus ".jpg"; for example "
                    ' Ann Lee " maps to PLAYERPATH & "Ann Lee.jpg".
                    If File.Exists(PLAYERPATH & Trim(.PlayerName) & ".jpg") Then
                        Dim fs As New System.IO.FileStream(PLAYERPATH & Trim(.PlayerName) & ".jpg", FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                        ' The image is copied into a new Bitmap so the stream can be closed, which
                        ' leaves the file free to be deleted or moved later.
                        Using img As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
                            Pic_Player.Image = New System.Drawing.Bitmap(img)
                        End Using
                        fs.Close()
                        but_attach.Text = "Remove Photo"
                    Else
                        If File.Exists(PLAYERPATH & "No Photo.jpg") Then
                            Pic_Player.Image = System.Drawing.Image.FromFile(PLAYERPATH & "No Photo.jpg")
                            but_attach.Text = "Attach Photo"
                        End If
                    End If
                End If
            End With
            lPlayerID = CStr(PlayerID)
            ' Country and gender are locked when editing, and UpdatePlayer never writes them.
            cbo_Country.Enabled = False
            rdo_Female.Enabled = False
            rdo_Male.Enabled = False
            Me.Text = "Edit Player"
        ElseIf Mode = "Add" Then
            If Gender = "M" Then
                rdo_Female.Enabled = False
                rdo_Male.Enabled = False
                rdo_Male.Checked = True
            ElseIf Gender = "F" Then
                rdo_Female.Enabled = False
                rdo_Male.Enabled = False
                rdo_Female.Checked = True
            End If
            lPlayerID = CStr(0)
            Me.Text = "Add Player"
            but_attach.Text = "Attach Photo"
        End If
        With Countries
            .ConnectionString = dbConn
            ' Countries are listed by name, and each is stored with its id; the item matching
            ' lCountryID is selected as soon as it is appended.
            .Query.AddOrderBy("CountryName", WhereParameter.Dir.ASC)
            .Query.Load()
            If .RowCount > 0 Then
                Do While Not .EOF()
                    cbo_Country.Items.Add(New ComboBoxItems(.CountryName, CInt(.CountryID)))
                    If lCountryID = .CountryID Then
                        cbo_Country.SelectedIndex = cbo_Country.Items.Count - 1
                    End If
                    .MoveNext()
                Loop
            End If
        End With
    End Sub
    Private Sub but_attach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_attach.Click
        ' The button caption acts as the mode switch, and it is set to match whether a stored
        ' photo exists.
        If but_attach.Text = "Attach Photo" Then
            FileDialog.FileName = ""
            FileDialog.InitialDirectory = "c:"
            FileDialog.Title = "Attach Player Photo"
            FileDialog.Filter = "Pictures (*.jpg)|*.jpg"
            FileDialog.InitialDirectory = "C:"
            FileDialog.FilterIndex = 1
            FileDialog.ShowDialog()
            If Len(FileDialog.FileName) > 0 Then
                Pic_Player.Image = Image.FromFile(FileDialog.FileName)
                ' Only a 126 wide by 145 high picture is accepted. Otherwise the picture box is
                ' hidden and cleared, and lpicpath is emptied so Save copies nothing.
                If (Pic_Player.Image.Size.Height <> 145) Or (Pic_Player.Image.Size.Width <> 126) Then
                    Pic_Player.Visible = False
                    MsgBox("Photo must be in size 126x145 !", MsgBoxStyle.Information, "Attach Player Picture")
                    Pic_Player.Image = Nothing
                    lpicpath = ""
                Else
                    Pic_Player.Visible = True
                    lpicpath = FileDialog.FileName
                End If
            End If
        Else
            ' Removing shows the placeholder and deletes the stored photo right away rather than
            ' on Save; the file is found through lPlayerName.
            Pic_Player.ImageLocation = PLAYERPATH & "No Photo.jpg"
            Pic_Player.Image = Image.FromFile(PLAYERPATH & "No Photo.jpg")
            Pic_Player.Refresh()
            File.Delete(PLAYERPATH & Trim(lPlayerName) & ".jpg")
            but_attach.Text = "Attach Photo"
        End If
    End Sub
    Private Sub Pic_CalendarIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic_CalendarIcon.Click
        ' Places the calendar popup near the icon in screen terms by adding the form's position
        ' plus offsets of 3 and 45.
        Dim lX As Integer = Pic_CalendarIcon.Location.X + Me.Location.X + 3
        Dim lY As Integer = Pic_CalendarIcon.Location.Y + Me.Location.Y + 45
        Dim lmsg As String
        If lmode = "Edit" AndAlso txt_Birthday.Text.Trim <> "" Then
            lmsg = CalendarPicker(lX, lY, txt_Birthday.Text.Trim)
        Else
            lmsg = CalendarPicker(lX, lY, "01-Jan-1980")
        End If
        ' The picker returns "" to clear the date and "Cancel" to keep it; any other text is taken
        ' as the new date.
        If lmsg = "" Then
            txt_Birthday.Text = ""
        ElseIf lmsg = "Cancel" Then
        Else
            txt_Birthday.Text = lmsg
        End If
    End Sub
    Private Sub but_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Save.Click
        ' The checks run in order (name, country, duplicate name), and the first failure focuses
        ' its control and stops the save.
        If Trim(txt_PlayerName.Text) = "" Then
            MsgBox("Please enter Player Name.", MsgBoxStyle.Information, "Add/Edit Player")
            txt_PlayerName.Focus()
            Exit Sub
        End If
        If cbo_Country.SelectedIndex = -1 Then
            MsgBox("Please select player nationality.", MsgBoxStyle.Information, "Add/Edit Player")
            cbo_Country.Focus()
            Exit Sub
        End If
        ' Adding is blocked by any existing row with the same trimmed name. Editing is blocked
        ' only when the name changed to an existing one: keeping "Ann" passes, but renaming to an
        ' existing "Bob" fails.
        If lmode = "Add" And (CheckPlayerExist(txt_PlayerName.Text) = True) Then
            MsgBox("Player " & Trim(txt_PlayerName.Text) & vbLf & vbCr & "Already exist in the database." & vbLf & vbCr & "Please check!", MsgBoxStyle.Exclamation, "Add/Edit Player")
            txt_PlayerName.Focus()
            Exit Sub
        ElseIf (CheckPlayerExist(txt_PlayerName.Text) = True) And (lPlayerName <> Trim(txt_PlayerName.Text)) Then
            MsgBox("Player " & Trim(txt_PlayerName.Text) & vbLf & vbCr & "Already exist in the database." & vbLf & vbCr & "Please check!", MsgBoxStyle.Exclamation, "Add/Edit Player")
            txt_PlayerName.Focus()
            Exit Sub
        End If
        If lmode = "Add" Then
            AddNewPlayer()
        Else
            UpdatePlayer()
        End If
    End Sub
    ''' <summary>
    ''' Returns True when at least one row has exactly the trimmed name.
    ''' </summary>
    Private Function CheckPlayerExist(ByVal PlayerName As String) As Boolean
        Dim Players As New Players
        With Players
            .ConnectionString = dbConn
            .Where.PlayerName.Value = Trim(PlayerName)
            .Where.PlayerName.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                Return True
            End If
        End With
        Return False
    End Function
    Private Sub AddNewPlayer()
        Dim lDate As String
        Dim lcbo As New ComboBoxItems
        Dim Players As New Players
        ' A blank birthday is stored as an empty string; otherwise the text is converted by
        ' SQLiteDate.
        If Trim(txt_Birthday.Text) = "" Then
            lDate = ""
        Else
            lDate = SQLiteDate(txt_Birthday.Text)
        End If
        ' The save handler has already ensured a country is selected, so the index is not -1.
        lcbo = CType(cbo_Country.Items(cbo_Country.SelectedIndex), ComboBoxItems)
        With Players
            .ConnectionString = dbConn
            .AddNew()
            .PlayerName = Trim(txt_PlayerName.Text)
            .Gender = IIf(rdo_Male.Checked = True, "M", "F")
            .CountryID = lcbo.ID
            ' Checkbox states are stored directly, and PassData treats any nonzero value as
            ' checked.
            .Injure = chk_Injured.Checked
            .Retire = chk_retired.Checked
            .Birthday = lDate
            .Save()
        End With
        ' The key is read back after Save, and success is judged by it being above zero.
        lPlayerID = Players.PlayerID
        If lpicpath <> "" Then
            ' File.Copy does not overwrite, so it throws if a photo with this name already exists.
            File.Copy(lpicpath, PLAYERPATH & Trim(txt_PlayerName.Text) & ".jpg")
        End If
        If lPlayerID > 0 Then
            MsgBox("New player " & Trim(txt_PlayerName.Text) & " added sucessful!", MsgBoxStyle.Information, "Add/Edit Player")
            Me.Close()
        Else
            MsgBox("Error occured while adding new player," & vbLf & vbCr & "Please try again!", MsgBoxStyle.Exclamation, "Add/Edit Player")
            txt_PlayerName.Focus()
        End If
    End Sub
    Private Sub UpdatePlayer()
        Dim lDate As String
        Dim Players As New Players
        If Trim(txt_Birthday.Text) = "" Then
            lDate = ""
        Else
            lDate = SQLiteDate(txt_Birthday.Text)
        End If
        With Players
            .ConnectionString = dbConn
            ' Only the name, birthday and the two flags are written back; nothing is saved if the
            ' row is missing.
            .LoadByPrimaryKey(CLng(lPlayerID))
            If .RowCount > 0 Then
                .PlayerName = Trim(txt_PlayerName.Text)
                .Birthday = lDate
                .Injure = chk_Injured.Checked
                .Retire = chk_retired.Checked
                .Save()
            End If
        End With
        ' On a rename the existing photo is moved so it follows the new name.
        If lPlayerName <> Trim(txt_PlayerName.Text) Then
            If File.Exists(PLAYERPATH & Trim(lPlayerName) & ".jpg") Then
                File.Move(PLAYERPATH & Trim(lPlayerName) & ".jpg", PLAYERPATH & Trim(txt_PlayerName.Text) & ".jpg")
            End If
        End If
        If lpicpath <> "" Then
            ' A newly chosen photo is copied only when no file exists under the final name, so a
            ' file moved by a rename is kept.
            If Not File.Exists(PLAYERPATH & Trim(txt_PlayerName.Text) & ".jpg") Then
                File.Copy(lpicpath, PLAYERPATH & Trim(txt_PlayerName.Text) & ".jpg")
            End If
        End If
        MsgBox("Update player " & Trim(txt_PlayerName.Text) & " sucessful!", MsgBoxStyle.Information, "Add/Edit Player")
        Me.Close()
    End Sub
End Class
