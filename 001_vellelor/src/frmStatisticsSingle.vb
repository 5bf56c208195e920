' Shows the statistics of one singles match between two players. PassData must run before the form
' loads: it reads the Statistics row for the tournament, match and event, fills both players'
' counters, and keeps the two player IDs in lID1 and lID2. It then loads player details from the
' men's or women's singles view and lays out the score. If no row is found, lTournamentID is reset
' to 0 and the form shrinks to a borderless 1x1 window, so the Load handler shows a notice and
' closes it.
Imports MyGeneration

Public Class frmStatisticsSingle
    ''' <summary>
    ''' Stays 0 when no statistics were found, and the Load handler checks it.
    ''' </summary>
    Dim lTournamentID As Integer
    ''' <summary>
    ''' Player IDs from the statistics row, used as MSID or WSID depending on the event.
    ''' </summary>
    Dim lID1, lID2 As Integer
    Public Sub PassData(ByVal TournamentID As Integer, ByVal MatchID As Integer, ByVal Events As String, ByVal Score As String)
        Dim oStat As New Statistics

        lTournamentID = TournamentID

        With oStat
            .ConnectionString = dbConn

            ' The filters join with AND, so the row must match the tournament, the match and the
            ' event code.
            .Where.TournamentID.Value = TournamentID
            .Where.TournamentID.Operator = dOOdads.WhereParameter.Operand.Equal

            .Where.MatchID.Conjuction = dOOdads.WhereParameter.Conj.AND
            .Where.MatchID.Value = MatchID
            .Where.MatchID.Operator = dOOdads.WhereParameter.Operand.Equal
            .Where.Events.Value = Events

            .Query.Load("AND")

            If .RowCount > 0 Then
                lID1 = .ID1
                lID2 = .ID2

                lbl_ClearWin1.Text = .Clear1
                lbl_SmashWin1.Text = .Smash1
                lbl_NetWin1.Text = .Net1
                lbl_OtherWin1.Text = .Other1
                lbl_UnforcedError1.Text = .Unforced1
                lbl_serviceError1.Text = .Service1

                lbl_ClearWin2.Text = .Clear2
                lbl_SmashWin2.Text = .Smash2
                lbl_NetWin2.Text = .Net2
                lbl_OtherWin2.Text = .Other2
                lbl_UnforcedError2.Text = .Unforced2
                lbl_ServiceError2.Text = .Service2

                ' Only "MS" and "WS" load player photos, flags, names and rankings. Any other
                ' event still shows the counters and the score.
                Select Case Events
                    Case "MS"
                        GetMSDetails()
                    Case "WS"
                        GetWSDetails()
                End Select


                ShowScore(Score)

            Else
                ' The form is hidden here rather than closed, because closing is left to the Load
                ' handler once the caller shows it.
                lTournamentID = 0
                Me.FormBorderStyle = FormBorderStyle.None
                Me.Width = 1
                Me.Height = 1
            End If
        End With

    End Sub

    ''' <summary>
    ''' Looks up both players in the men's singles view and shows their photo, flag, name, country
    ''' and current ranking.
    ''' </summary>
    Private Sub GetMSDetails()
        Dim oView As New V_MS

        With oView
            .ConnectionString = dbConn
            .Where.MSID.Value = lID1
            .Where.MSID.Operator = dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1.Image = GetPlayerPhoto(.PlayerName)
                Pic_Country1.Image = GetBigFlagIcon(Trim(.CountryName))

                lbl_PlayerName1.Text = .PlayerName
                lbl_Country1.Text = .CountryName

                lbl_CurrentRanking1.Text = "Current Ranking : " & GetMSRanking(lID1)
            End If
        End With


        ' The same object is reused for the second player, with the MSID value replaced before it
        ' reloads.
        With oView
            .ConnectionString = dbConn
            .Where.MSID.Value = lID2
            .Where.MSID.Operator = dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player2.Image = GetPlayerPhoto(.PlayerName)
                Pic_Country2.Image = GetBigFlagIcon(Trim(.CountryName))

                lbl_PlayerName2.Text = .PlayerName
                lbl_Country2.Text = .CountryName

                lbl_CurrentRanking2.Text = "Current Ranking : " & GetMSRanking(lID2)
            End If
        End With
    End Sub
    Private Sub GetWSDetails()
        ShowWSPlayer(lID1, Pic_Player1, Pic_Country1, lbl_PlayerName1, lbl_Country1, lbl_CurrentRanking1)
        ShowWSPlayer(lID2, Pic_Player2, Pic_Country2, lbl_PlayerName2, lbl_Country2, lbl_CurrentRanking2)
    End Sub
    ''' <summary>
    ''' Does one women's singles player. The caller passes the controls, so one routine serves both
    ''' sides.
    ''' </summary>
    Private Sub ShowWSPlayer(ByVal WSID As Integer, ByVal Photo As PictureBox, ByVal Flag As PictureBox, ByVal PlayerName As Label, ByVal Country As Label, ByVal Ranking As Label)
        With New V_WS
            .ConnectionString = dbConn
            .Where.WSID.Value = WSID
            .Where.WSID.Operator = dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                Photo.Image = GetPlayerPhoto(.PlayerName)
                Flag.Image = GetBigFlagIcon(Trim(.CountryName))
                PlayerName.Text = .PlayerName
                Country.Text = .CountryName
                Ranking.Text = "Current Ranking : " & GetWSRanking(WSID)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Splits a score such as "21-15 18-21 21-19" into numbers. Spaces become dashes first, giving
    ''' 21,15,18,21,21,19, and the values alternate between the player 1 and player 2 labels for
    ''' games a, b and c.
    ''' </summary>
    Private Sub ShowScore(ByVal Score As String)
        Dim Scores() As Integer
        Dim sScore As String
        Dim iDashPos As Integer
        Dim iSetCount, iLength As Integer

        ' Trimming first stops outer spaces from turning into dashes that would leave empty
        ' pieces.
        sScore = Trim(Score)
        sScore = Replace(sScore, " ", "-")

        iDashPos = InStr(sScore, "-")
        iSetCount = 0
        While iDashPos > 0
            ReDim Preserve Scores(iSetCount)
            ' InStr is 1-based, so iDashPos - 1 characters are the digits before the dash.
            Scores(iSetCount) = CInt(sScore.Substring(0, iDashPos - 1))
            iSetCount = iSetCount + 1

            iLength = Len(sScore) - iDashPos
            ' Keeps everything after the dash. For "21-15-18", iDashPos is 3 and iLength is 5,
            ' which leaves "15-18".
            sScore = sScore.Substring(iDashPos, iLength)

            iDashPos = InStr(sScore, "-")
        End While

        ' The loop stops when no dash remains, so the last number is stored here.
        ReDim Preserve Scores(iSetCount)
        Scores(iSetCount) = CInt(sScore)

        If Scores.Length > 0 Then
            lbl_game1a.Text = Scores(0)
            lbl_game2a.Text = Scores(1)
            lbl_game1b.Text = Scores(2)
            lbl_game2b.Text = Scores(3)
            ' The third-game labels are shown only when the score has more than four numbers.
            If Scores.Length > 4 Then
                lbl_game1c.Visible = True
                lbl_game2c.Visible = True
                lbl_game1c.Text = Scores(4)
                lbl_game2c.Text = Scores(5)
            End If

        End If
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub

    Private Sub frmStatisticsSingle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reaches this point when PassData found no statistics row.
        If lTournamentID = 0 Then
            MsgBox("Statistics not avialable", MsgBoxStyle.Information, "")
            Me.Close()
        End If
    End Sub
End Class
