' Sets up a live-match form for one singles match, or for one game within a team match, before the
' match is played. Passdata must run first: it resets scores, stats, energy and strategy, then
' loads both players from a database view. It also works out how many of the two sides the user
' controls, which sets UserControlNo, PickID and PickName. Those values decide whether the game
' plan tab is shown and which playing routine the Start button runs. The loaders fill both the
' on-screen labels and fields such as lID1, lID2 and lGameNo, which the later ownership checks
' read.
Imports MyGeneration.dOOdads
Imports DevComponents.DotNetBar
Partial Public Class frmLiveSingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A GameID of 0, the default, takes the individual-event path; any other value loads that game
    ''' of a team match instead.
    ''' </summary>
    Public Sub Passdata(ByVal TournamentID As Int32, ByVal Events As String, ByVal MatchID As Integer, Optional ByVal GameID As Int32 = 0)
        LiveStatus = False
        lst_score.Visible = False
        lbl_Interval.Visible = False

        lTournamentID = TournamentID
        lEvents = Events
        lMatchID = MatchID
        lGameID = GameID
        PickID = 0
        PickName = ""
        Score = ""

        lbl_Score1.Text = ""
        lbl_Score2.Text = ""

        ' These Integer literals become the text "0" through Visual Basic's implicit conversion to
        ' String.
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

        Energy1 = 100
        Energy2 = 100
        Strategy1 = 0
        Strategy2 = 0
        UserControlNo = 0

        ' UserControlNo was zeroed just above, so the team loader's country check starts counting
        ' from 0.
        If GameID <> 0 Then
            LoadTeamPlayerDetailsMS()
            ' Only the head-to-head loader changes with the tournament level; skill loading is the
            ' same for both levels.
            If CurrentTournament.Level = 91 Then
                LoadTeamHeadtoHeadMS()
            Else
                LoadTeamHeadtoHeadWS()
            End If

            LoadTeamSkill()
        Else
            If lEvents = "MS" Then
                LoadPlayerDetailsMS()
                LoadHeadtoHeadMS()
                ' Each side matching one of the user's two MS slots adds 1 to UserControlNo. If
                ' both sides match, the count reaches 2 and PickID is left on lID2 until the
                ' dialog below overrides it.
                If lID1 = UserMS(1) OrElse lID1 = UserMS(2) Then
                    UserControlNo = UserControlNo + 1
                    PickID = lID1
                    PickName = lbl_PlayerName1.Text + " (" + lbl_Country1.Text + ")"
                End If
                If lID2 = UserMS(1) OrElse lID2 = UserMS(2) Then
                    UserControlNo = UserControlNo + 1
                    PickID = lID2
                    PickName = lbl_PlayerName2.Text + " (" + lbl_Country2.Text + ")"
                End If

            Else
                LoadPlayerDetailsWS()
                LoadHeadtoHeadWS()
                If lID1 = UserWS(1) OrElse lID1 = UserWS(2) Then
                    UserControlNo = UserControlNo + 1
                    PickID = lID1
                    PickName = lbl_PlayerName1.Text + " (" + lbl_Country1.Text + ")"
                End If
                If lID2 = UserWS(1) OrElse lID2 = UserWS(2) Then
                    UserControlNo = UserControlNo + 1
                    PickID = lID2
                    PickName = lbl_PlayerName2.Text + " (" + lbl_Country2.Text + ")"
                End If
            End If
            LoadSkill()
            cct = 0
            ' When the user owns both players, a modal dialog asks which one to control. Its
            ' choice replaces PickID and PickName, and the dialog is disposed only after those
            ' values are read.
            If UserControlNo = 2 Then
                Dim aform As New frmSelectControl
                aform.Passdata(lTournamentID, lEvents, lMatchID)
                aform.ShowDialog()
                PickID = aform.PickUserControlID
                PickName = aform.PickName
                aform.Dispose()
            End If

        End If
        ' Any count of 1 or more shows the game plan tab; a count of 0 hides it and blanks the
        ' picked name.
        If UserControlNo > 0 Then
            TabItem_GamePlan.Visible = True
            lbl_PickName.Text = PickName

        Else
            TabItem_GamePlan.Visible = False
            lbl_PickName.Text = ""


        End If
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        ' Only the exact caption "Play Later" records the match as not live; any other caption
        ' sets LiveStatus True before closing.
        If but_Close.Text = "Play Later" Then
            LiveStatus = False
        Else
            LiveStatus = True
        End If

        Me.Close()
    End Sub

    Private Sub but_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Start.Click
        LiveStatus = True
        ' Both buttons stay disabled from here on, so the match cannot be started twice or the
        ' form closed through this button while it plays.
        but_Close.Enabled = False
        but_Start.Enabled = False
        If UserControlNo > 0 Then

            ' If sc1 and sc2 are both 0, the first-half routine runs; any nonzero value resumes
            ' with the second-half routine.
            If sc1 = 0 And sc2 = 0 Then
                PlayingMatchFirstHalf()
            Else
                PlayingMatchSecondHalf()
            End If
        Else
            PlayingMatch()
        End If

    End Sub

    Private Sub LoadPlayerDetailsMS()
        ' The view is filtered on TournamentID AND MatchID. If no row comes back, the labels and
        ' lID1/lID2 keep whatever they held before.
        With New V_MatchesMS
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")
            If .RowCount > 0 Then
                Pic_Player1.Image = modLib.GetPlayerPhoto(.Name1)
                Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(.Country1))
                lbl_PlayerName1.Text = .Name1
                lbl_Country1.Text = .Country1
                lbl_CurrentRanking1.Text = "Current Ranking : " & modLib.GetMSRanking(.ID1)
                Pic_Player2.Image = modLib.GetPlayerPhoto(.Name2)
                Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(.Country2))
                lbl_PlayerName2.Text = .Name2
                lbl_Country2.Text = .Country2
                lbl_CurrentRanking2.Text = "Current Ranking : " & modLib.GetMSRanking(.ID2)
                lID1 = .ID1
                lID2 = .ID2
                lPlayerName1 = .Name1
                lPlayerName2 = .Name2
                lGameNo = .GameNo
            End If

        End With
    End Sub

    Private Sub LoadTeamPlayerDetailsMS()
        ' This uses the same filter as the individual loader, plus GameID to pick one game from
        ' the team match.
        With New V_TeamMatches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = WhereParameter.Operand.Equal

            .Where.GameID.Conjuction = WhereParameter.Conj.And
            .Where.GameID.Value = lGameID
            .Where.GameID.Operator = WhereParameter.Operand.Equal

            .Query.Load("AND")
            If .RowCount > 0 Then
                Pic_Player1.Image = modLib.GetPlayerPhoto(.PlayerName11)
                Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(.CountryName1))
                lbl_PlayerName1.Text = .PlayerName11
                lbl_Country1.Text = .CountryName1

                ' A ranking of exactly 999999 is shown as "-"; any other value is shown as its
                ' number.
                lbl_CurrentRanking1.Text = "Current Ranking : " & IIf(.Ranking1 = 999999, "-", .Ranking1.ToString)

                Pic_Player2.Image = modLib.GetPlayerPhoto(.PlayerName21)
                Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(.CountryName2))
                lbl_PlayerName2.Text = .PlayerName21
                lbl_Country2.Text = .CountryName2

                lbl_CurrentRanking2.Text = "Current Ranking : " & IIf(.Ranking2 = 999999, "-", .Ranking2.ToString)

                lID1 = .ID1
                lID2 = .ID2
                LineUpID1 = .LineUpID1
                LineUpID2 = .LineUpID2
                lPlayerName1 = .PlayerName11
                lPlayerName2 = .PlayerName21
                lGameNo = .GameNo

                ' Because of the ElseIf, at most one side is counted, so this path never produces
                ' the two-player dialog. If neither country matches ControlCountryID, the count is
                ' forced back to 0.
                If .CountryID1 = ControlCountryID Then
                    UserControlNo = UserControlNo + 1
                    PickID = lID1
                    PickName = lbl_PlayerName1.Text + " (" + lbl_Country1.Text + ")"
                ElseIf .CountryID2 = ControlCountryID Then
                    UserControlNo = UserControlNo + 1
                    PickID = lID2
                    PickName = lbl_PlayerName2.Text + " (" + lbl_Country2.Text + ")"

                Else
                    UserControlNo = 0

                End If
            End If

        End With
    End Sub

End Class
