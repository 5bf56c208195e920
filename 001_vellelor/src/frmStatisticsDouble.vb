''' <summary>
''' Shows a statistics summary for one doubles match: the per-side counts of winning shots and
''' errors, both players and their countries for each pair, each pair's current ranking, and the
''' game-by-game score. The caller must call PassData before the form is shown. PassData loads the
''' statistics row and stores the two pair IDs in fields. Those IDs are then used by whichever of
''' the men's, women's or mixed detail loaders matches the event code. A failed lookup leaves the
''' tournament field at zero, and the Load handler treats that as the signal to report that no
''' statistics exist and close the form.
''' </summary>
Public Class frmStatisticsDouble
    ''' <summary>
    ''' Besides holding the tournament, a value of zero acts as the "no statistics" flag read in the
    ''' Load handler; it is zero by default if PassData is never called.
    ''' </summary>
    Dim lTournamentID As Integer
    ''' <summary>
    ''' The IDs of the two pairs, side 1 and side 2, copied from the statistics row; the detail
    ''' loaders use them to find the players and the rankings.
    ''' </summary>
    Dim lID1 As Integer
    Dim lID2 As Integer

    ''' <summary>
    ''' Must run before the form is shown, because the Load handler decides from lTournamentID
    ''' whether to stay open; Score is parsed by ShowScore.
    ''' </summary>
    Public Sub PassData(ByVal TournamentID As Integer, ByVal MatchID As Integer, ByVal Events As String, ByVal Score As String)
        Dim objStatistics As New Statistics
        lTournamentID = TournamentID

        With objStatistics
            .ConnectionString = dbConn
            ' The filter asks for the given tournament and match with equal comparisons joined by
            ' AND, and also carries the event code.
            .Where.TournamentID.Value = TournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.MatchID.Value = MatchID
            .Where.MatchID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.Events.Value = Events
            .Query.Load("AND")

            ' Only the first loaded row is read; fields ending in 1 fill side 1's labels and
            ' fields ending in 2 fill side 2's.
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

                ' An event code other than MD, WD or XD leaves the player, country and ranking
                ' controls unchanged, but the score is still shown.
                Select Case Events
                    Case "MD"
                        GetMDDetails()
                    Case "WD"
                        GetWDDetails()
                    Case "XD"
                        GetXDDetails()
                End Select

                ShowScore(Score)

            Else
                ' No matching statistics: zeroing the flag makes the Load handler show a message
                ' and close, and shrinking the form to a borderless 1x1 keeps it from appearing on
                ' screen meanwhile.
                lTournamentID = 0
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.Width = 1
                Me.Height = 1
            End If

        End With
    End Sub

    ''' <summary>
    ''' Loads the men's doubles view once per pair ID; in each row, PlayerName and CountryName are
    ''' one partner and PlayerName_1 and CountryName_1 are the other; country names are trimmed
    ''' before the flag lookup.
    ''' </summary>
    Private Sub GetMDDetails()
        Dim objPlayer As New V_MD
        With objPlayer
            .ConnectionString = dbConn
            .Where.MDID.Value = lID1
            .Where.MDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1a.Image = GetPlayerPhoto(.PlayerName)
                Pic_Country1a.Image = GetBigFlagIcon(Trim(.CountryName))
                lbl_PlayerName1a.Text = .PlayerName
                lbl_Country1a.Text = .CountryName

                Pic_Player1b.Image = GetPlayerPhoto(.PlayerName_1)
                Pic_Country1b.Image = GetBigFlagIcon(Trim(.CountryName_1))
                lbl_PlayerName1b.Text = .PlayerName_1
                lbl_Country1b.Text = .CountryName_1

                lbl_CurrentRanking1.Text = "Current Ranking : " & GetMDRanking(lID1)
            End If
        End With

        ' The same object is reused with the second pair's ID; if that ID has no row, side 2's
        ' controls keep whatever they showed before.
        With objPlayer
            .ConnectionString = dbConn
            .Where.MDID.Value = lID2
            .Where.MDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player2a.Image = GetPlayerPhoto(.PlayerName)
                Pic_Country2a.Image = GetBigFlagIcon(Trim(.CountryName))
                lbl_PlayerName2a.Text = .PlayerName
                lbl_Country2a.Text = .CountryName

                Pic_Player2b.Image = GetPlayerPhoto(.PlayerName_1)
                Pic_Country2b.Image = GetBigFlagIcon(Trim(.CountryName_1))
                lbl_PlayerName2b.Text = .PlayerName_1
                lbl_Country2b.Text = .CountryName_1


                lbl_CurrentRanking2.Text = "Current Ranking : " & GetMDRanking(lID2)
            End If

        End With

    End Sub

    ''' <summary>
    ''' Same two-pass fill as the men's loader, but it reads the women's doubles view, whose partner
    ''' fields are named PlayerName1/PlayerName2, and it takes the ranking from GetWDRanking.
    ''' </summary>
    Private Sub GetWDDetails()
        Dim objPlayer As New V_WD

        With objPlayer
            .ConnectionString = dbConn
            .Where.WDID.Value = lID1
            .Where.WDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1a.Image = GetPlayerPhoto(.PlayerName1)
                Pic_Country1a.Image = GetBigFlagIcon(Trim(.CountryName1))
                lbl_PlayerName1a.Text = .PlayerName1
                lbl_Country1a.Text = .CountryName1

                Pic_Player1b.Image = GetPlayerPhoto(.PlayerName2)
                Pic_Country1b.Image = GetBigFlagIcon(Trim(.CountryName2))
                lbl_PlayerName1b.Text = .PlayerName2
                lbl_Country1b.Text = .CountryName2

                lbl_CurrentRanking1.Text = "Current Ranking : " & GetWDRanking(lID1)
            End If
        End With

        With objPlayer
            .ConnectionString = dbConn
            .Where.WDID.Value = lID2
            .Where.WDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player2a.Image = GetPlayerPhoto(.PlayerName1)
                Pic_Country2a.Image = GetBigFlagIcon(Trim(.CountryName1))
                lbl_PlayerName2a.Text = .PlayerName1
                lbl_Country2a.Text = .CountryName1

                Pic_Player2b.Image = GetPlayerPhoto(.PlayerName2)
                Pic_Country2b.Image = GetBigFlagIcon(Trim(.CountryName2))
                lbl_PlayerName2b.Text = .PlayerName2
                lbl_Country2b.Text = .CountryName2

                lbl_CurrentRanking2.Text = "Current Ranking : " & GetWDRanking(lID2)
            End If

        End With

    End Sub

    ''' <summary>
    ''' Same two-pass fill for the mixed doubles view, with the ranking from GetXDRanking.
    ''' </summary>
    Private Sub GetXDDetails()
        Dim objPlayer As New V_XD

        With objPlayer
            .ConnectionString = dbConn
            .Where.XDID.Value = lID1
            .Where.XDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1a.Image = GetPlayerPhoto(.PlayerName1)
                Pic_Country1a.Image = GetBigFlagIcon(Trim(.CountryName1))
                lbl_PlayerName1a.Text = .PlayerName1
                lbl_Country1a.Text = .CountryName1

                Pic_Player1b.Image = GetPlayerPhoto(.PlayerName2)
                Pic_Country1b.Image = GetBigFlagIcon(Trim(.CountryName2))
                lbl_PlayerName1b.Text = .PlayerName2
                lbl_Country1b.Text = .CountryName2

                lbl_CurrentRanking1.Text = "Current Ranking : " & GetXDRanking(lID1)
            End If
        End With

        With objPlayer
            .ConnectionString = dbConn
            .Where.XDID.Value = lID2
            .Where.XDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player2a.Image = GetPlayerPhoto(.PlayerName1)
                Pic_Country2a.Image = GetBigFlagIcon(Trim(.CountryName1))
                lbl_PlayerName2a.Text = .PlayerName1
                lbl_Country2a.Text = .CountryName1

                Pic_Player2b.Image = GetPlayerPhoto(.PlayerName2)
                Pic_Country2b.Image = GetBigFlagIcon(Trim(.CountryName2))
                lbl_PlayerName2b.Text = .PlayerName2
                lbl_Country2b.Text = .CountryName2

                lbl_CurrentRanking2.Text = "Current Ranking : " & GetXDRanking(lID2)
            End If

        End With

    End Sub

    ''' <summary>
    ''' Splits the score into integers and maps them to the labels in pairs per game. Example:
    ''' "21-15 18-21 21-19" becomes "21-15-18-21-21-19", then [21,15,18,21,21,19]; game a shows 21
    ''' for side 1 and 15 for side 2, game b shows 18 and 21, and game c shows 21 and 19.
    ''' </summary>
    Private Sub ShowScore(ByVal Score As String)
        Dim sTmp As String
        Dim ScoreArray() As Integer
        Dim p_x As Integer
        Dim p_n As Integer
        Dim Length As Integer
        sTmp = Trim(Score)
        ' Spaces between games become dashes, so one separator splits both the points within a
        ' game and the games themselves.
        sTmp = Replace(sTmp, " ", "-")
        p_x = InStr(sTmp, "-")
        p_n = 0
        ' InStr gives the 1-based position of the dash, so Substring(0, p_x - 1) takes the text
        ' before it and Substring(p_x, Len - p_x) keeps the text after it; for "21-15", p_x is 3,
        ' giving "21" and then "15".
        While p_x > 0
            ReDim Preserve ScoreArray(0 To p_n)
            ScoreArray(p_n) = CInt(sTmp.Substring(0, p_x - 1))
            p_n = p_n + 1
            Length = Len(sTmp) - p_x
            sTmp = sTmp.Substring(p_x, Length)
            p_x = InStr(sTmp, "-")
        End While
        ' The text left after the last dash is the final number, so the array ends with one more
        ' element than the number of dashes.
        ReDim Preserve ScoreArray(0 To p_n)
        ScoreArray(p_n) = CInt(sTmp)
        If ScoreArray.Length > 0 Then
            lbl_game1a.Text = ScoreArray(0)
            lbl_game2a.Text = ScoreArray(1)
            lbl_game1b.Text = ScoreArray(2)
            lbl_game2b.Text = ScoreArray(3)

            ' A third game exists only when there are more than four numbers, and only then are
            ' its labels made visible.
            If ScoreArray.Length > 4 Then
                lbl_game1c.Visible = True
                lbl_game2c.Visible = True
                lbl_game1c.Text = ScoreArray(4)
                lbl_game2c.Text = ScoreArray(5)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs after PassData; a zero tournament ID means no statistics row was found (or PassData was
    ''' never called), so the user is told and the form closes.
    ''' </summary>
    Private Sub frmStatisticsDouble_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If lTournamentID = 0 Then
            MsgBox("Statistics not avialable", MsgBoxStyle.Information, "")
            Me.Close()
        End If
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        Me.Close()
    End Sub

End Class
