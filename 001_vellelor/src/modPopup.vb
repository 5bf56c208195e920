''' <summary>
''' Opens the program's modal dialogs from one place. Most routines create a new form, hand it
''' inputs through PassData, show it with ShowDialog, read back any result field, and dispose it.
''' The add and edit helpers return the ID the form leaves in its l-prefixed field, so callers can
''' reload or select the record. The two setup wizards chain several dialogs around the shared
''' CurrentTournament and stop as soon as one leaves lCoutinueWizard False; the last step has
''' frmMain load the tournament view. CalendarPicker turns the picked day into a yyyymmdd string and
''' passes it to DisplayDate.
''' </summary>
Module modPopup

    Public Sub EditPlayer(ByVal PlayerID As Integer)
        Dim frmEdit As New frmAddEditPlayer
        ' Edit mode sends the player's ID and no gender, and nothing is read back, so any changes
        ' are left to the form itself.
        frmEdit.PassData("Edit", PlayerID, "")
        frmEdit.ShowDialog()
        frmEdit.Dispose()
    End Sub
    Public Function AddPlayer(Optional ByVal Gender As String = "") As Integer
        Dim frmAdd As New frmAddEditPlayer
        ' Add mode sends ID 0 plus the optional gender, which stays an empty string when the
        ' caller gives none.
        frmAdd.PassData("Add", 0, Gender)
        frmAdd.ShowDialog()
        ' Read after ShowDialog returns and before Dispose, so the caller gets whatever ID the
        ' form stored while it was open.
        AddPlayer = CInt(frmAdd.lPlayerID)
        frmAdd.Dispose()
    End Function
    Public Sub About()
        Dim frmb As New frmAbout
        frmb.ShowDialog()
        frmb.Dispose()
    End Sub

    ''' <summary>
    ''' AddMS, AddWS, AddMD, AddWD and AddXD share one shape: Mode and the two IDs go straight to
    ''' their form, with TourNo and the record ID defaulting to 0, and the form's matching l-field
    ''' is returned.
    ''' </summary>
    Public Function AddMS(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal MSID As Integer = 0) As Integer
        Dim frmAdd As New frmAddEditMS
        frmAdd.PassData(Mode, TourNo, MSID)
        frmAdd.ShowDialog()
        AddMS = frmAdd.lMSID
        frmAdd.Dispose()
    End Function
    Public Function AddWS(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal WSID As Integer = 0) As Integer
        Dim frmAdd As New frmAddEditWS
        frmAdd.PassData(Mode, TourNo, WSID)
        frmAdd.ShowDialog()
        AddWS = frmAdd.lWSID
        frmAdd.Dispose()
    End Function
    Public Function AddMD(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal MDID As Integer = 0) As Integer
        Dim frmAdd As New frmAddEditMD
        frmAdd.PassData(Mode, TourNo, MDID)
        frmAdd.ShowDialog()
        AddMD = frmAdd.lMDID
        frmAdd.Dispose()
    End Function
    Public Function AddWD(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal WDID As Integer = 0) As Integer
        Dim frmAdd As New frmAddEditWD
        frmAdd.PassData(Mode, TourNo, WDID)
        frmAdd.ShowDialog()
        AddWD = frmAdd.lWDID
        frmAdd.Dispose()
    End Function
    Public Function AddXD(ByVal Mode As String, Optional ByVal TourNo As Integer = 0, Optional ByVal XDID As Integer = 0) As Integer
        Dim frmAdd As New frmAddEditXD
        frmAdd.PassData(Mode, TourNo, XDID)
        frmAdd.ShowDialog()
        AddXD = frmAdd.lXDID
        frmAdd.Dispose()
    End Function
    Public Function AddEditTournamentOrg(ByVal Mode As String, Optional ByVal OrgID As Integer = 0) As Integer
        Dim frmAdd As New frmAddEditTournamentOrg
        ' Only a mode and an organiser ID are passed here, with no tournament number as in the
        ' event helpers.
        frmAdd.PassData(Mode, OrgID)
        frmAdd.ShowDialog()
        AddEditTournamentOrg = frmAdd.lOrgID
        frmAdd.Dispose()
    End Function
    Public Function AddEditTournament(ByVal Mode As String, Optional ByVal TournamentID As Integer = 0) As Integer
        Dim frmAdd As New frmAddEditTournament
        frmAdd.PassData(Mode, TournamentID)
        frmAdd.ShowDialog()
        ' Returns the saved tournament's ID (an added one even when it is not current), else 0.
        AddEditTournament = IIf(frmAdd.lContinue OrElse Mode = "Add", frmAdd.lTournamentID, 0)
        frmAdd.Dispose()
    End Function

    Public Sub SetupTournamentEventsWizard()
        Dim SkipPlayers As Boolean
        Dim frmHostBid As New frmHostBids
        Dim frmSelectPlayers As New frmSelectPlayers
        Try
            Dim Tournament As String
            ' The dialog titles start with the first four characters of StartDate, e.g. a
            ' StartDate beginning "2014" gives "2014 " plus the name; a StartDate shorter than
            ' four characters makes Substring throw.
            Tournament = CurrentTournament.StartDate.Substring(0, 4) & " " & CurrentTournament.TournamentName
            ' Host bidding runs only while HostCountry is empty or whitespace. Running it sets
            ' SkipPlayers, which hides Close and Delete on the next dialog.
            If Trim(CurrentTournament.HostCountry) = "" Then
                frmHostBid.Text = Tournament & " - Host Bidding"
                frmHostBid.ShowDialog()
                SkipPlayers = True
                ' Exit Sub inside Try still runs Finally, so both locally created dialogs are
                ' disposed on every early exit.
                If frmHostBid.lCoutinueWizard = False Then Exit Sub
            End If
            If SkipPlayers Then
                frmSelectPlayers.but_Close.Visible = False
                frmSelectPlayers.but_Delete.Visible = False
            End If
            frmSelectPlayers.Text = Tournament & " - Select Players"
            frmSelectPlayers.ShowDialog()
            If frmSelectPlayers.lCoutinueWizard = False Then Exit Sub
            ' The default My.Forms instances of an earlier run are dropped, so each run gets fresh ones
            ' like the two dialogs above.
            My.Forms.frmSelectedPlayers = Nothing : My.Forms.frmSeeds = Nothing
            ' The first access after the reset above creates a new default instance, so the title
            ' is set on the form that is then shown.
            My.Forms.frmSelectedPlayers.Text = Tournament & " - Players List"
            My.Forms.frmSelectedPlayers.ShowDialog()
            If My.Forms.frmSelectedPlayers.lCoutinueWizard = False Then Exit Sub
            My.Forms.frmSeeds.Text = Tournament & " - Seeds"
            My.Forms.frmSeeds.ShowDialog()
            If My.Forms.frmSeeds.lCoutinueWizard = False Then Exit Sub
            ' This call takes the name followed by the year, the reverse of the wizard titles.
            My.Forms.frmMain.LoadfrmTournament(CInt(CurrentTournament.TournamentID), CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4))
        Finally
            frmHostBid.Dispose()
            frmSelectPlayers.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps as the events wizard, but picks the user's control team and the other
    ''' qualifying teams in place of players, then seeds and groups.
    ''' </summary>
    Public Sub SetupTournamentTeamEventsWizard()
        Dim SkipPlayers As Boolean
        Dim frmHostBid As New frmHostBids
        Dim frmSelect As New frmSelectControlTeam
        Dim frmSelectTeam As New frmSelectTeams
        Try
            Dim Tournament As String
            Tournament = CurrentTournament.StartDate.Substring(0, 4) & " " & CurrentTournament.TournamentName
            If Trim(CurrentTournament.HostCountry) = "" Then
                frmHostBid.Text = Tournament & " - Host Bidding"
                frmHostBid.ShowDialog()
                SkipPlayers = True
                If frmHostBid.lCoutinueWizard = False Then Exit Sub
            End If
            If SkipPlayers Then
                frmSelect.but_Close.Visible = False
                frmSelect.but_Delete.Visible = False
            End If
            frmSelect.Text = Tournament & " - Select User Control Team"
            frmSelect.ShowDialog()
            If frmSelect.lCoutinueWizard = False Then Exit Sub
            frmSelectTeam.Text = Tournament & " - Select Other Qualify Team"
            frmSelectTeam.ShowDialog()
            If frmSelectTeam.lCoutinueWizard = False Then Exit Sub
            ' As in the events wizard, the default seeds form is reset so this run does not reuse
            ' an earlier instance.
            My.Forms.frmSeedsTeam = Nothing
            My.Forms.frmSeedsTeam.Text = Tournament & " - Seeds And Groups"
            My.Forms.frmSeedsTeam.ShowDialog()
            If My.Forms.frmSeedsTeam.lCoutinueWizard = False Then Exit Sub
            ' Reached only when every dialog left lCoutinueWizard True.
            My.Forms.frmMain.LoadfrmTournamentTeam(CInt(CurrentTournament.TournamentID), CurrentTournament.TournamentName & " " & CurrentTournament.StartDate.Substring(0, 4))
        Finally
            frmHostBid.Dispose()
            frmSelect.Dispose()
            frmSelectTeam.Dispose()
        End Try
    End Sub
    Public Sub DrawSingle(ByVal EventType As String, ByVal TournamentID As Integer)
        Dim frmDraw As New frmDrawSingle
        ' The event type and tournament are passed through unchanged; nothing is read back after
        ' the draw dialog closes.
        frmDraw.PassData(EventType, TournamentID)
        frmDraw.ShowDialog()
        frmDraw.Dispose()
    End Sub
    Public Sub DrawDouble(ByVal EventType As String, ByVal TournamentID As Integer)
        Dim frmDraw As New frmDrawDouble
        frmDraw.PassData(EventType, TournamentID)
        frmDraw.ShowDialog()
        frmDraw.Dispose()
    End Sub
    Public Sub RankDetails(ByVal Events As String, ByVal ID As Integer, ByVal CompletedDate As String, ByVal RankNo As Integer)
        Dim frmRank As New frmRankDetails
        ' Forwards all four arguments unchanged; no result is taken from the form.
        frmRank.Passdata(Events, ID, CompletedDate, RankNo)
        frmRank.ShowDialog()
        frmRank.Dispose()
    End Sub
    Public Sub LiveTeamLineUpH2H(ByVal LineUpID As Integer, ByVal ExistID As Integer, ByVal VsCountry As String, ByVal Events As String)
        Dim frm As New frmLiveTeamLineUpH2H
        ' Forwards the line-up ID, existing ID, opponent country and event string to the
        ' head-to-head form as given.
        frm.Passdata(LineUpID, ExistID, VsCountry, Events)
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Public Sub MatchStatistics(ByVal TournamentID As Integer, ByVal MatchID As Integer, ByVal Events As String, ByVal Score As String)


        ' The event code chooses the singles or doubles statistics form. Any code not listed in
        ' either case matches nothing, so no dialog is shown.
        Select Case Events
            Case "MS", "WS", "S1", "S2", "S3"
                Dim frm As New frmStatisticsSingle
                frm.PassData(TournamentID, MatchID, Events, Score)
                frm.ShowDialog()
                frm.Dispose()
            Case "MD", "WD", "XD", "D1", "D2"
                Dim frm As New frmStatisticsDouble
                frm.PassData(TournamentID, MatchID, Events, Score)
                frm.ShowDialog()
                frm.Dispose()
        End Select

    End Sub
    ''' <summary>
    ''' Returns "Cancel" when the form reports a cancel, an empty string when it reports a clear,
    ''' and otherwise the DisplayDate form of the picked day.
    ''' </summary>
    Public Function CalendarPicker(ByVal x As Integer, ByVal y As Integer, Optional ByVal PreSetDate As String = "") As String
        Dim frmc As New frmCalendarPicker
        Try
            ' The form's Location is set before ShowDialog, so it applies when the dialog opens.
            frmc.Location = New Point(x, y)
            If PreSetDate <> "" Then
                ' CDate parses PreSetDate using the current culture; an unparseable string throws
                ' here, and Finally still disposes the form.
                frmc.CalendarPicker.SetDate(CDate(PreSetDate))
            End If
            frmc.ShowDialog()
            Dim sPick As String = frmc.PickDate
            If sPick = "Cancel" Then Return "Cancel"
            If sPick = "Clear" Then Return ""
            ' Only the first day of the calendar's selection is used.
            Dim dtPicked As Date = frmc.CalendarPicker.SelectionRange.Start
            Dim sDay As String = dtPicked.Day.ToString.Trim
            Dim sMonth As String = dtPicked.Month.ToString.Trim
            Dim sYear As String = dtPicked.Year.ToString.Trim
            ' Day and month are padded to two digits, e.g. 5 March 2014 becomes "20140305" before
            ' DisplayDate formats it.
            If Len(sDay) = 1 Then sDay = "0" & sDay
            If Len(sMonth) = 1 Then sMonth = "0" & sMonth
            sPick = sYear & sMonth & sDay
            Return DisplayDate(sPick)
        Finally
            frmc.Dispose()
        End Try
    End Function
End Module
