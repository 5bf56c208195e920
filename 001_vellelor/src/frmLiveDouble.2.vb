' Prepares a doubles match form for play and records, on closing, whether the match is to be
' played live. Passdata resets every score, statistic, energy and strategy label and its backing
' fields. It then loads players, head-to-head records and skills, either for a team game (nonzero
' GameID) or for an individual MD, WD or XD match. When both sides belong to the user it asks
' frmSelectControl which side to control, and it shows the game plan tab only when some side is
' user-controlled.
Imports DevComponents.DotNetBar
Partial Public Class frmLiveDouble
    Inherits System.Windows.Forms.Form

    Public Sub Passdata(ByVal TournamentID As Integer, ByVal Events As String, ByVal MatchID As Integer, Optional ByVal GameID As Integer = 0)

        ' LiveStatus starts False, so the match counts as not live unless the close button later
        ' sets it.
        LiveStatus = False
        lst_score.Visible = False
        lbl_Interval.Visible = False
        lTournamentID = TournamentID
        lEvents = Events
        lMatchID = MatchID
        lGameID = GameID
        Score = ""
        lbl_Score1.Text = ""
        lbl_Score2.Text = ""
        lbl_SmashWin1.Text = 0
        lbl_SmashWin2.Text = 0
        lbl_NetWin1.Text = 0
        lbl_NetWin2.Text = 0
        lbl_ClearWin1.Text = 0
        lbl_ClearWin2.Text = 0
        lbl_OtherWin1.Text = 0
        lbl_OtherWin2.Text = 0
        lbl_UnforcedError1.Text = 0
        lbl_UnforcedError2.Text = 0
        lbl_serviceError1.Text = 0
        lbl_ServiceError2.Text = 0
        lbl_Energy1.Text = "100%"
        lbl_Energy2.Text = "100%"
        lbl_StrategyRate1.Text = 0
        lbl_StrategyRate2.Text = 0
        ' Energy starts at 100 to match the "100%" labels above, and strategy starts at 0 to match
        ' its labels.
        Energy1 = 100
        Energy2 = 100
        Strategy1 = 0
        Strategy2 = 0
        UserControlNo = 0


        ' The team path never raises UserControlNo, so the game plan tab stays hidden for team
        ' games. Team head-to-head uses the MD loader only when the tournament level is 91, and
        ' the WD loader otherwise.
        If GameID <> 0 Then
            LoadTeamPlayerDetailsMD()
            If CurrentTournament.Level = 91 Then
                LoadTeamHeadtoHeadMD()
            Else
                LoadTeamHeadtoHeadWD()
            End If

            LoadTeamSkill()
        Else
            ' An event code other than MD, WD or XD loads no players or head-to-head and leaves
            ' UserControlNo at 0.
            If lEvents = "MD" Then
                LoadPlayerDetailsMD()
                LoadHeadtoHeadMD()
                ' A side is the user's when its ID equals entry 1 or 2 of the event's user array.
                ' If both sides match, UserControlNo reaches 2 and PickID and PickName hold side 2
                ' until the dialog below replaces them.
                If lID1 = UserMD(1) OrElse lID1 = UserMD(2) Then
                    UserControlNo += 1
                    PickID = lID1
                    PickName = lbl_PlayerName1a.Text & " (" & lbl_Country1a.Text & ") / " & lbl_PlayerName1b.Text & " (" & lbl_Country1b.Text & ")"
                End If
                If lID2 = UserMD(1) OrElse lID2 = UserMD(2) Then
                    UserControlNo += 1
                    PickID = lID2
                    PickName = lbl_PlayerName2a.Text & " (" & lbl_Country2a.Text & ") / " & lbl_PlayerName2b.Text & " (" & lbl_Country2b.Text & ")"
                End If

            ElseIf lEvents = "WD" Then
                LoadPlayerDetailsWD()
                LoadHeadtoHeadWD()
                If lID1 = UserWD(1) OrElse lID1 = UserWD(2) Then
                    UserControlNo += 1
                    PickID = lID1
                    PickName = lbl_PlayerName1a.Text & " (" & lbl_Country1a.Text & ") / " & lbl_PlayerName1b.Text & " (" & lbl_Country1b.Text & ")"
                End If
                If lID2 = UserWD(1) OrElse lID2 = UserWD(2) Then
                    UserControlNo += 1
                    PickID = lID2
                    PickName = lbl_PlayerName2a.Text & " (" & lbl_Country2a.Text & ") / " & lbl_PlayerName2b.Text & " (" & lbl_Country2b.Text & ")"
                End If


            ElseIf lEvents = "XD" Then
                LoadPlayerDetailsXD()
                LoadHeadtoHeadXD()
                If lID1 = UserXD(1) OrElse lID1 = UserXD(2) Then
                    UserControlNo += 1
                    PickID = lID1
                    PickName = lbl_PlayerName1a.Text & " (" & lbl_Country1a.Text & ") / " & lbl_PlayerName1b.Text & " (" & lbl_Country1b.Text & ")"
                End If
                If lID2 = UserXD(1) OrElse lID2 = UserXD(2) Then
                    UserControlNo += 1
                    PickID = lID2
                    PickName = lbl_PlayerName2a.Text & " (" & lbl_Country2a.Text & ") / " & lbl_PlayerName2b.Text & " (" & lbl_Country2b.Text & ")"
                End If

            End If
            LoadSkill()

            cct = 0

            ' The dialog's choice overrides PickID and PickName, which are read before Dispose.
            If UserControlNo = 2 Then
                Dim Selectcontrol As New frmSelectControl
                Selectcontrol.Passdata(lTournamentID, lEvents, lMatchID)
                Selectcontrol.ShowDialog()
                PickID = Selectcontrol.PickUserControlID
                PickName = Selectcontrol.PickName
                Selectcontrol.Dispose()
            End If

        End If

        If UserControlNo > 0 Then
            TabItem_GamePlan.Visible = True
            lbl_PickName.Text = PickName
        Else
            TabItem_GamePlan.Visible = False
            lbl_PickName.Text = ""
        End If


    End Sub

    Private Sub but_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles but_Close.Click
        ' Any caption other than "Play Later" marks the match live.
        If but_Close.Text = "Play Later" Then
            LiveStatus = False
        Else
            LiveStatus = True
        End If

        Me.Close()
    End Sub



End Class
