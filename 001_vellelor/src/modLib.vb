' Shared helpers load flag and player images from folder paths, convert dates between an
' eight-digit year-month-day form and display forms, and run dOOdads entity queries against the
' database named by dbConn. Most database helpers build an entity, set its connection string, add
' Where or Aggregate clauses and call Query.Load, then read the current row. LoadCurrentTournament
' fills the shared CurrentTournament. UpdateTournamentStatus reads CurrentTournament, so it needs
' LoadCurrentTournament to have run first, and it reloads it after saving. LoadUserControl fills
' the per-event UserMS to UserXD arrays that IsUserCountrol later searches, so the arrays only
' reflect the database as of the last load.
Imports MyGeneration.dOOdads
Module modLib

    ''' <summary>
    ''' Builds the path from FLAGSPATH, the country name and "_small.gif". If that file is missing
    ''' it falls back to blank_small.gif. Image.FromFile throws if the fallback is missing too.
    ''' </summary>
    Public Function GetSamllFlagIcon(ByRef CountryName As String) As Image
        '--- If Small Flag is exist
        If (System.IO.File.Exists(FLAGSPATH & CountryName & "_small.gif")) Then
            GetSamllFlagIcon = Image.FromFile(FLAGSPATH & CountryName & "_small.gif")
        Else
            GetSamllFlagIcon = Image.FromFile(FLAGSPATH & "blank_small.gif")
        End If
    End Function

    ''' <summary>
    ''' Looks in FLAGBPATH for "&lt;country&gt;.gif". When that file is absent, the fallback is the
    ''' small blank flag from FLAGSPATH rather than a large one, so callers may receive a smaller
    ''' image than usual.
    ''' </summary>
    Public Function GetBigFlagIcon(ByRef CountryName As String) As Image
        '--- If Big Flag is exist
        If (System.IO.File.Exists(FLAGBPATH & CountryName & ".gif")) Then
            GetBigFlagIcon = Image.FromFile(FLAGBPATH & CountryName & ".gif")
        Else
            GetBigFlagIcon = Image.FromFile(FLAGSPATH & "blank_small.gif")
        End If
    End Function

    ''' <summary>
    ''' Returns the named player's photo, then "No Photo.jpg", then Nothing when neither file
    ''' exists. Callers must handle a Nothing result. The name is trimmed before building the path,
    ''' so " Smith " and "Smith" find the same file.
    ''' </summary>
    Public Function GetPlayerPhoto(ByRef PlayerName As String) As Image
        '--- If Player Photo is exist
        If (System.IO.File.Exists(PLAYERPATH & Trim(PlayerName) & ".jpg")) Then
            ' FileShare.ReadWrite lets the photo be opened even while another handle has the file
            ' open for writing.
            Dim PhotoStream As System.IO.FileStream = New System.IO.FileStream(PLAYERPATH & Trim(PlayerName) & ".jpg", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            Dim StreamPhoto As Image = Image.FromStream(PhotoStream)
            ' A stream-backed Image needs its stream to stay open for its whole life. Copying it
            ' into a new Bitmap lets the stream and the temporary image be closed at once, so the
            ' file is not left locked.
            GetPlayerPhoto = New Bitmap(StreamPhoto)
            StreamPhoto.Dispose()
            PhotoStream.Close()
        ElseIf (System.IO.File.Exists(PLAYERPATH & "No Photo.jpg")) Then
            ' Unlike the branch above, Image.FromFile keeps this placeholder file open until the
            ' returned image is disposed.
            GetPlayerPhoto = Image.FromFile(PLAYERPATH & "No Photo.jpg")
        Else
            GetPlayerPhoto = Nothing
        End If
    End Function

    ''' <summary>
    ''' Looks up the Countries row by primary key and returns its CountryName. It returns an empty
    ''' string when no row matches, so a blank result means the ID was not found.
    ''' </summary>
    Public Function GetCountryName(ByRef CountryID As String) As String
        Dim CountryRecord As New Countries
        With CountryRecord

            .ConnectionString = dbConn
            .LoadByPrimaryKey(CountryID)

            If .RowCount > 0 Then
                GetCountryName = .CountryName
            Else
                GetCountryName = ""
            End If
        End With
    End Function

    ''' <summary>
    ''' Expects at least eight characters in year, month, day order. For example "20240305" gives
    ''' day "05", month "03" mapped to "Mar", and the result "05-Mar-2024". A shorter string makes
    ''' Substring throw, and a month outside 01 to 12 indexes outside MonthArray.
    ''' </summary>
    Public Function DisplayDate(ByRef SQLiteDate As String) As String
        Dim day As String
        Dim Monthno As String
        Dim year As String
        Dim MonthArray(11) As String
        Dim MonthName As String
        MonthArray(0) = "Jan"
        MonthArray(1) = "Feb"
        MonthArray(2) = "Mar"
        MonthArray(3) = "Apr"
        MonthArray(4) = "May"
        MonthArray(5) = "Jun"
        MonthArray(6) = "Jul"
        MonthArray(7) = "Aug"
        MonthArray(8) = "Sep"
        MonthArray(9) = "Oct"
        MonthArray(10) = "Nov"
        MonthArray(11) = "Dec"

        day = SQLiteDate.Substring(6, 2)
        Monthno = SQLiteDate.Substring(4, 2)
        year = SQLiteDate.Substring(0, 4)

        ' The month number is 1-based while the array is 0-based, hence the minus one.
        MonthName = MonthArray(CInt(Monthno) - 1)
        Return day & "-" & MonthName & "-" & year
    End Function

    ''' <summary>
    ''' Converts a date string into the eight-digit year-month-day form read by DisplayDate and
    ''' TreeDate, zero-padding day and month. For example "5-Mar-2024" gives "20240305".
    ''' </summary>
    Public Function SQLiteDate(ByVal Displaydate As String) As String
        Dim tdt As Date
        Dim day As String
        Dim Monthno As String
        Dim year As String

        ' Inputs shorter than 11 characters are converted inside a Try. On failure the user sees a
        ' warning box and the result is an empty string. Inputs of 11 or more characters take the
        ' unguarded branch, where a failed conversion throws to the caller.
        If Displaydate.Length < 11 Then
            Try
                ' CType to Date parses using the current culture, so the accepted formats depend
                ' on the machine's regional settings.
                tdt = CType(Displaydate, Date)
                day = tdt.Day.ToString().Trim()
                Monthno = tdt.Month.ToString().Trim()
                year = tdt.Year.ToString().Trim()

                If Len(day) = 1 Then
                    day = "0" & day
                End If

                If Len(Monthno) = 1 Then
                    Monthno = "0" & Monthno
                End If
                SQLiteDate = year & Monthno & day
            Catch ex As Exception
                MsgBox("Date Conversion Warning : " & Displaydate, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "VELLELOR")
                SQLiteDate = ""
            End Try
        Else
            ' Any conversion error in this branch is not caught here.
            tdt = CType(Displaydate, Date)
            day = tdt.Day.ToString().Trim()
            Monthno = tdt.Month.ToString().Trim()
            year = tdt.Year.ToString().Trim()

            If Len(day) = 1 Then
                day = "0" & day
            End If

            If Len(Monthno) = 1 Then
                Monthno = "0" & Monthno
            End If
            Return year & Monthno & day
        End If

    End Function

    ''' <summary>
    ''' Returns a short month name followed by the two-digit day, with no year. For example
    ''' "20240305" gives "Mar05". It has the same length and month-range requirements as
    ''' DisplayDate.
    ''' </summary>
    Public Function TreeDate(ByVal Startdate As String) As String
        Dim day As String
        Dim Monthno As String
        Dim year As String
        Dim MonthArray(11) As String
        Dim MonthName As String

        MonthArray(0) = "Jan"
        MonthArray(1) = "Feb"
        MonthArray(2) = "Mar"
        MonthArray(3) = "Apr"
        MonthArray(4) = "May"
        MonthArray(5) = "Jun"
        MonthArray(6) = "Jul"
        MonthArray(7) = "Aug"
        MonthArray(8) = "Sep"
        MonthArray(9) = "Oct"
        MonthArray(10) = "Nov"
        MonthArray(11) = "Dec"

        day = Startdate.Substring(6, 2)
        Monthno = Startdate.Substring(4, 2)

        MonthName = MonthArray(CInt(Monthno) - 1)

        Return MonthName & day
    End Function

    ''' <summary>
    ''' Replaces the shared CurrentTournament with the single earliest-starting tournament whose
    ''' Status is not "Completed". If every tournament is completed, the entity loads with no rows,
    ''' and callers must check RowCount before reading it.
    ''' </summary>
    Public Sub LoadCurrentTournament()
        CurrentTournament = New V_Tournaments()

        With CurrentTournament

            .ConnectionString = dbConn

            '--- Where 
            .Where.Status.Value = "Completed"
            .Where.Status.Operator = WhereParameter.Operand.NotEqual

            '--- Order By
            .Query.Top = 1
            ' Top 1 together with an ascending StartDate order is what picks the earliest open
            ' tournament. Without the order, any non-completed row could be returned.
            .Query.AddOrderBy("StartDate", WhereParameter.Dir.ASC)

            '--- Load
            .Query.Load("AND")

        End With

    End Sub

    ''' <summary>
    ''' Saves a new status on the tournament with the given ID. Nothing is saved when no row
    ''' matches. The final reload means a tournament marked "Completed" stops being current, and the
    ''' next open one takes its place.
    ''' </summary>
    Public Sub UpdateTournamentStatus(ByVal TournamentID As Integer, ByVal StatusDesc As String)
        Dim TournamentRecord As New Tournaments()

        With TournamentRecord

            .ConnectionString = dbConn
            .LoadByPrimaryKey(TournamentID)

            If .RowCount > 0 Then
                ' The host check reads the shared CurrentTournament, not the record just loaded,
                ' so CurrentTournament must be set before this call. The host is filled from
                ' BidWinCountry and BidWinCity only on the move to "InProgress", and only if no
                ' host country is recorded yet.
                If StatusDesc = "InProgress" AndAlso CurrentTournament.HostCountry = "" Then
                    .HostCountry = BidWinCountry
                    .HostCity = BidWinCity
                End If
                .Status = StatusDesc

                '--- Tournament ---
                .Save()
            End If
        End With
        ' Reloads even when no row was updated, so CurrentTournament always matches the database
        ' afterwards.
        LoadCurrentTournament()
    End Sub

    ''' <summary>
    ''' Reports whether an entry ID is one of the two user-controlled entries stored for the event
    ''' code. Unknown codes return False.
    ''' </summary>
    Public Function IsUserCountrol(ByVal Events As String, ByVal ID As Integer) As Boolean
        IsUserCountrol = False
        ' Empty slots in the User arrays hold 0 after LoadUserControl resets them, so excluding 0
        ' keeps an ID of 0 from matching an empty slot. The value -1 is excluded as well.
        If ID <> 0 AndAlso ID <> -1 Then
            Select Case Events
                Case "MS"
                    For i As Integer = 1 To 2
                        If ID = UserMS(i) Then
                            Return True
                        End If
                    Next
                Case "WS"
                    For i As Integer = 1 To 2
                        If ID = UserWS(i) Then
                            Return True
                        End If
                    Next
                Case "MD"
                    For i As Integer = 1 To 2
                        If ID = UserMD(i) Then
                            Return True
                        End If
                    Next
                Case "WD"
                    For i As Integer = 1 To 2
                        If ID = UserWD(i) Then
                            Return True
                        End If
                    Next
                Case "XD"
                    For i As Integer = 1 To 2
                        If ID = UserXD(i) Then
                            Return True
                        End If
                    Next
            End Select
        End If
    End Function

    ''' <summary>
    ''' For one event code, clears slots 1 and 2 of that event's User array, then loads every row
    ''' whose Control column equals "User" and stores their IDs in order. Slots that get no row stay
    ''' 0. An unknown event code changes nothing.
    ''' </summary>
    Public Sub LoadUserControl(ByVal Events As String)

        Dim Control As Integer
        Dim table_ms As MS
        Dim table_ws As WS
        Dim table_md As MD
        Dim table_wd As WD
        Dim table_xd As XD

        Select Case Events
            Case "MS"
                '-- Reset User ----
                For Control = 1 To 2
                    UserMS(Control) = 0
                Next

                '---- Load User -----
                table_ms = New MS

                With table_ms

                    .ConnectionString = dbConn

                    .Where.Control.Value = "User"
                    .Where.Control.Operator = WhereParameter.Operand.Equal
                    .Query.Load("AND")

                    If .RowCount > 0 Then
                        ' Restarting the counter at 0 makes the first row land in slot 1, matching
                        ' the 1-to-2 range that IsUserCountrol searches.
                        Control = 0
                        While Not .EOF
                            Control = Control + 1
                            UserMS(Control) = CInt(.MSID)
                            .MoveNext()
                        End While
                    End If
                End With

            Case "WS"
                '-- Reset User ----
                For Control = 1 To 2
                    UserWS(Control) = 0
                Next

                '---- Load User -----
                table_ws = New WS

                With table_ws

                    .ConnectionString = dbConn

                    .Where.Control.Value = "User"
                    .Where.Control.Operator = WhereParameter.Operand.Equal
                    .Query.Load("AND")

                    ' Same fill as the MS case, writing WSID values into UserWS.
                    If .RowCount > 0 Then
                        Control = 0
                        While Not .EOF
                            Control = Control + 1
                            UserWS(Control) = CInt(.WSID)
                            .MoveNext()
                        End While
                    End If
                End With
            Case "MD"
                '-- Reset User ----
                For Control = 1 To 2
                    UserMD(Control) = 0
                Next

                '---- Load User -----
                table_md = New MD

                With table_md

                    .ConnectionString = dbConn

                    .Where.Control.Value = "User"
                    .Where.Control.Operator = WhereParameter.Operand.Equal
                    .Query.Load("AND")

                    ' Same fill as the MS case, writing MDID values into UserMD.
                    If .RowCount > 0 Then
                        Control = 0
                        While Not .EOF
                            Control = Control + 1
                            UserMD(Control) = CInt(.MDID)
                            .MoveNext()
                        End While
                    End If
                End With
            Case "WD"
                '-- Reset User ----
                For Control = 1 To 2
                    UserWD(Control) = 0
                Next

                '---- Load User -----
                table_wd = New WD

                With table_wd

                    .ConnectionString = dbConn

                    .Where.Control.Value = "User"
                    .Where.Control.Operator = WhereParameter.Operand.Equal
                    .Query.Load("AND")

                    ' Same fill as the MS case, writing WDID values into UserWD.
                    If .RowCount > 0 Then
                        Control = 0
                        While Not .EOF
                            Control = Control + 1
                            UserWD(Control) = CInt(.WDID)
                            .MoveNext()
                        End While
                    End If
                End With
            Case "XD"
                '-- Reset User ----
                For Control = 1 To 2
                    UserXD(Control) = 0
                Next

                '---- Load User -----
                table_xd = New XD

                With table_xd

                    .ConnectionString = dbConn

                    .Where.Control.Value = "User"
                    .Where.Control.Operator = WhereParameter.Operand.Equal
                    .Query.Load("AND")

                    ' Same fill as the MS case, writing XDID values into UserXD.
                    If .RowCount > 0 Then
                        Control = 0
                        While Not .EOF
                            Control = Control + 1
                            UserXD(Control) = CInt(.XDID)
                            .MoveNext()
                        End While
                    End If
                End With
        End Select

    End Sub

    ''' <summary>
    ''' Waits by spinning on the clock while calling DoEvents, so the window keeps repainting and
    ''' handling input during the wait. The loop keeps the CPU busy for the whole period. A negative
    ''' value skips the loop, and zero runs it about once.
    ''' </summary>
    Public Sub Pause(ByVal seconds As Double)
        Dim TimeNow, TimeThen As Date
        TimeNow = Now
        TimeThen = TimeNow.AddSeconds(seconds)
        ' Because the test uses less-than-or-equal, the loop runs until the clock has moved past
        ' the target time.
        While TimeNow <= TimeThen
            TimeNow = Now
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Maps a seed number to its printed label. 1 and 2 stay as themselves, 3 or 4 give "3/4", 5 to
    ''' 8 give "5/8", and anything else, including 0, gives an empty string.
    ''' </summary>
    Public Function SeedNo(ByVal No As Integer) As String
        Select Case No
            Case 1
                SeedNo = "1"
            Case 2
                SeedNo = "2"
            Case 3, 4
                SeedNo = "3/4"
            Case 5 To 8
                SeedNo = "5/8"
            Case Else
                SeedNo = ""
        End Select

    End Function

    ''' <summary>
    ''' Returns the Performance value of the MS row with the given ID as text. It returns "-" when
    ''' no row matches, and also when Performance equals 999999, so callers cannot tell those two
    ''' cases apart.
    ''' </summary>
    Public Function GetMSRanking(ByVal ID As Integer) As String
        Dim MSTable As New MS
        GetMSRanking = "-"

        With MSTable
            .ConnectionString = dbConn

            .Where.MSID.Value = ID
            .Where.MSID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                If .Performance = 999999 Then
                    Return "-"
                Else
                    Return .Performance.ToString()
                End If

            End If
        End With
    End Function

    ''' <summary>
    ''' Same lookup as GetMSRanking against the WS entity and its WSID key.
    ''' </summary>
    Public Function GetWSRanking(ByVal ID As Integer) As String
        Dim WSTable As New WS
        GetWSRanking = "-"

        With WSTable
            .ConnectionString = dbConn

            .Where.WSID.Value = ID
            .Where.WSID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")


            If .RowCount > 0 Then
                If .Performance = 999999 Then
                    Return "-"
                Else
                    Return .Performance.ToString()
                End If
            End If
        End With
    End Function

    ''' <summary>
    ''' Same lookup as GetMSRanking against the MD entity and its MDID key.
    ''' </summary>
    Public Function GetMDRanking(ByVal ID As Integer) As String
        Dim MDTable As New MD
        GetMDRanking = "-"
        With MDTable
            .ConnectionString = dbConn

            .Where.MDID.Value = ID
            .Where.MDID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")


            If .RowCount > 0 Then
                If .Performance = 999999 Then
                    Return "-"
                Else
                    Return .Performance.ToString()
                End If
            End If
        End With
    End Function

    ''' <summary>
    ''' Same lookup as GetMSRanking against the WD entity and its WDID key.
    ''' </summary>
    Public Function GetWDRanking(ByVal ID As Integer) As String
        Dim WDTable As New WD
        GetWDRanking = "-"
        With WDTable
            .ConnectionString = dbConn

            .Where.WDID.Value = ID
            .Where.WDID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                If .Performance = 999999 Then
                    Return "-"
                Else
                    Return .Performance.ToString()
                End If
            End If
        End With
    End Function

    ''' <summary>
    ''' Same lookup as GetMSRanking against the XD entity and its XDID key.
    ''' </summary>
    Public Function GetXDRanking(ByVal ID As Integer) As String
        Dim XDTable As New XD
        GetXDRanking = "-"
        With XDTable
            .ConnectionString = dbConn

            .Where.XDID.Value = ID
            .Where.XDID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                If .Performance = 999999 Then
                    Return "-"
                Else
                    Return .Performance.ToString()
                End If
            End If
        End With
    End Function

    ''' <summary>
    ''' Only "1", "2" and "3" are changed, to "First", "Second" and "Third". Every other value,
    ''' named or not, is returned as given. For example "Semi" stays "Semi" and "4" stays "4".
    ''' </summary>
    Public Function RoundName(ByVal Round As String) As String
        RoundName = ""
        Select Case Round
            Case "1"
                RoundName = "First"
            Case "2"
                RoundName = "Second"
            Case "3"
                RoundName = "Third"
            Case "Quarter"
                RoundName = Round
            Case "Semi"
                RoundName = Round
            Case "Final"
                RoundName = Round
            Case "Runner Up"
                RoundName = Round
            Case "Winner"
                RoundName = Round
            Case Else
                RoundName = Round
        End Select
    End Function

    ''' <summary>
    ''' Builds a suffix to append to a player's name. The leading space keeps it apart from the
    ''' name, and both flags together give " (I R)". And is used here on two Booleans, so both
    ''' operands are always evaluated.
    ''' </summary>
    Public Function PlayerStatus(ByVal Injure As Boolean, ByVal Retire As Boolean) As String
        If Injure And Retire Then
            PlayerStatus = " (I R)"
        ElseIf Injure Then
            PlayerStatus = " (I)"
        ElseIf Retire Then
            PlayerStatus = " (R)"
        Else
            PlayerStatus = ""
        End If
    End Function

    Public Sub UpdateStatusBar(ByVal description As String)
        ' Writes to the "Status" item of the "BarStatus" bar on frmMain. Missing bar or item keys
        ' fail at run time, not at compile time.
        frmMain.DotNetBarManager1.Bars.Item("BarStatus").Items.Item("Status").Text = description
    End Sub

    ''' <summary>
    ''' Swaps the two sides of a score around a single dash, so "21-15" becomes "15-21". Text with
    ''' no dash or with more than one dash, such as "21-15-3", is returned unchanged.
    ''' </summary>
    Public Function ReverseScore(ByVal Score As String) As String
        Dim Part_Score As String()
        Part_Score = Score.Split("-"c)
        If Part_Score.Length = 2 Then
            Return Part_Score(1) & "-" & Part_Score(0)
        End If
        Return Score
    End Function

    ''' <summary>
    ''' Counts completed tournaments for an event code and returns the count as an Integer.
    ''' </summary>
    Public Function TournamentHeldNo(ByVal events As String) As Integer
        Dim TournamentRecord As New Tournaments
        TournamentHeldNo = 0
        With TournamentRecord
            .ConnectionString = dbConn
            ' The count is read back through the TournamentID property because the Count aggregate
            ' is applied to that column. Only completed tournaments are counted, restricted to
            ' those whose event column is non-zero. Unknown codes add no event filter, so they
            ' count every completed tournament.
            .Aggregate.TournamentID.Function = AggregateParameter.Func.Count
            .Where.Status.Value = "Completed"
            .Where.Status.Operator = WhereParameter.Operand.Equal
            Select Case events
                Case "MS"
                    .Where.MSEvents.Conjuction = WhereParameter.Conj.And
                    .Where.MSEvents.Value = 0
                    .Where.MSEvents.Operator = WhereParameter.Operand.NotEqual
                Case "MD"
                    .Where.MDEvents.Conjuction = WhereParameter.Conj.And
                    .Where.MDEvents.Value = 0
                    .Where.MDEvents.Operator = WhereParameter.Operand.NotEqual
                Case "WS"
                    .Where.WSEvents.Conjuction = WhereParameter.Conj.And
                    .Where.WSEvents.Value = 0
                    .Where.WSEvents.Operator = WhereParameter.Operand.NotEqual
                Case "WD"
                    .Where.WDEvents.Conjuction = WhereParameter.Conj.And
                    .Where.WDEvents.Value = 0
                    .Where.WDEvents.Operator = WhereParameter.Operand.NotEqual
                Case "XD"
                    .Where.XDEvents.Conjuction = WhereParameter.Conj.And
                    .Where.XDEvents.Value = 0
                    .Where.XDEvents.Operator = WhereParameter.Operand.NotEqual
            End Select
            .Query.Load("AND")
            ' If no row comes back, the function keeps the 0 assigned at the start.
            If .RowCount > 0 Then
                Return CInt(.TournamentID)
            End If

        End With
    End Function

    ''' <summary>
    ''' Creates the V_TournamentSummary view on a new connection. It returns True on success and
    ''' False on any exception. The error itself is discarded, so a view that already exists also
    ''' yields False.
    ''' </summary>
    Public Function CreateViewTournamentSummary() As Boolean
        Dim sqlConn As New Finisar.SQLite.SQLiteConnection(dbConn)
        Dim sqlCmd As New Finisar.SQLite.SQLiteCommand
        Try

            sqlConn.Open()
            sqlCmd = sqlConn.CreateCommand

            ' Each fragment ends with a space or a comma so the pieces join into valid SQL. A new
            ' fragment must keep that pattern or words will run together.
            Dim sqlText As String = "Create VIEW V_TournamentSummary as "
            sqlText = sqlText & "Select Tournaments.TournamentID, Tournaments.StartDate,"
            sqlText = sqlText & "Tournaments.HostCountry, Tournaments.HostCity,"
            sqlText = sqlText & "Tournaments.Status,TournamentOrg.TournamentName,Levels.Name as Level,"
            sqlText = sqlText & "PlayerMS.PlayerName as MSWinner, CountryMS.CountryName as MSWinnerCountry,"
            sqlText = sqlText & "PlayerWS.PlayerName as WSWinner, CountryWS.CountryName as WSWinnerCountry,"
            sqlText = sqlText & "PlayerMD1.PlayerName As MD1Winner, CountryMD1.CountryName as MD1WinnerCountry,"
            sqlText = sqlText & "PlayerMD2.PlayerName As MD2Winner, CountryMD2.CountryName as MD2WinnerCountry,"
            sqlText = sqlText & "PlayerWD1.PlayerName As WD1Winner, CountryWD1.CountryName as WD1WinnerCountry,"
            sqlText = sqlText & "PlayerWD2.PlayerName As WD2Winner, CountryWD2.CountryName as WD2WinnerCountry,"
            sqlText = sqlText & "PlayerXD1.PlayerName As XD1Winner, CountryXD1.CountryName as XD1WinnerCountry,"
            sqlText = sqlText & "PlayerXD2.PlayerName As XD2Winner, CountryXD2.CountryName as XD2WinnerCountry "
            sqlText = sqlText & "From Tournaments "
            ' The inner joins on TournamentOrg and Levels drop any tournament without a matching
            ' organiser or level. The left outer joins that follow keep tournaments with no
            ' recorded winner, and their winner and country columns come back NULL.
            sqlText = sqlText & "Inner Join "
            sqlText = sqlText & "TournamentOrg On Tournaments.OrgID = TournamentOrg.OrgID "
            sqlText = sqlText & "Inner Join "
            sqlText = sqlText & "Levels On TournamentOrg.Level = Levels.Level "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "MS On Tournaments.MSWin = MS.MSID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "Players As PlayerMS On MS.PlayerID = PlayerMS.PlayerID Left Outer Join "
            sqlText = sqlText & "Countries As CountryMS On PlayerMS.CountryID = CountryMS.CountryID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "WS On Tournaments.WSWin = WS.WSID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "Players As PlayerWS On WS.PlayerID = PlayerWS.PlayerID Left Outer Join "
            sqlText = sqlText & "Countries As CountryWS On PlayerWS.CountryID = CountryWS.CountryID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "MD On Tournaments.MDWin = MD.MDID "
            sqlText = sqlText & "Left Outer Join "
            ' Doubles events join Players and Countries twice, once for PlayerID1 and once for
            ' PlayerID2, under separate aliases so each partner gets their own name and country
            ' columns.
            sqlText = sqlText & "Players As PlayerMD1 On MD.PlayerID1 = PlayerMD1.PlayerID Left Outer Join "
            sqlText = sqlText & "Countries As CountryMD1 On PlayerMD1.CountryID = CountryMD1.CountryID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "Players As PlayerMD2 On MD.PlayerID2 = PlayerMD2.PlayerID Left Outer Join "
            sqlText = sqlText & "Countries As CountryMD2 On PlayerMD2.CountryID = CountryMD2.CountryID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "WD On Tournaments.WDWin = WD.WDID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "Players As PlayerWD1 On WD.PlayerID1 = PlayerWD1.PlayerID Left Outer Join "
            sqlText = sqlText & "Countries As CountryWD1 On PlayerWD1.CountryID = CountryWD1.CountryID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "Players As PlayerWD2 On WD.PlayerID2 = PlayerWD2.PlayerID Left Outer Join "
            sqlText = sqlText & "Countries As CountryWD2 On PlayerWD2.CountryID = CountryWD2.CountryID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "XD On Tournaments.XDWin = XD.XDID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "Players As PlayerXD1 On XD.PlayerID1 = PlayerXD1.PlayerID Left Outer Join "
            sqlText = sqlText & "Countries As CountryXD1 On PlayerXD1.CountryID = CountryXD1.CountryID "
            sqlText = sqlText & "Left Outer Join "
            sqlText = sqlText & "Players As PlayerXD2 On XD.PlayerID2 = PlayerXD2.PlayerID Left Outer Join "
            sqlText = sqlText & "Countries As CountryXD2 On PlayerXD2.CountryID = CountryXD2.CountryID "
            sqlText = sqlText & "Order by StartDate;"
            sqlCmd.CommandText = sqlText
            ' CREATE VIEW only stores the query, so a join error against a missing table or column
            ' can surface here or later when the view is read, depending on SQLite's checks.
            sqlCmd.ExecuteNonQuery()
            sqlConn.Close()
            sqlConn = Nothing
            Return True

        Catch ex As Exception
            ' The connection is closed on the failure path as well, so a failed creation does not
            ' leave it open.
            sqlConn.Close()
            sqlConn = Nothing
            Return False
        End Try

    End Function

End Module
