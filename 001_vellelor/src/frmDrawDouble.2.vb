' Shows a doubles draw bracket for one tournament and event. PassData stores the event code and
' tournament ID, puts the tournament name and year in the caption, then picks the match view for
' the event code and passes it to LoadDrawMD. LoadDrawMD clears every slot and score label, then
' fills them from each match row through ShowSlot. LoadDrawMD reads lTournamentID, so PassData
' must set it first.
Partial Public Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    Public Sub PassData(ByVal EventType As String, ByVal TournamentID As Integer)

        levent = EventType
        lTournamentID = TournamentID

        Dim itms As New V_Tournaments
        Dim v_matchesMD As Object
        Dim v_matchesWD As Object
        Dim v_matchesXD As Object
        With itms
            .ConnectionString = modGlobalConstants.dbConn
            .Where.TournamentID.Value = TournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")
            If .RowCount > 0 Then
                ' The year is the first four characters of StartDate.
                Me.Text = .TournamentName & " " & .StartDate.Substring(0, 4) & " - " & levent
            End If
        End With

        ' Any other event code leaves the bracket unfilled.
        Select Case levent
            Case "MD"
                v_matchesMD = New V_MatchesMD
                LoadDrawMD(v_matchesMD)
            Case "WD"
                v_matchesWD = New V_MatchesWD
                LoadDrawMD(v_matchesWD)
            Case "XD"
                v_matchesXD = New V_MatchesXD
                LoadDrawMD(v_matchesXD)
        End Select

    End Sub

    ''' <summary>
    ''' Fills the bracket from the event's matches (an unloaded V_MatchesMD, V_MatchesWD or
    ''' V_MatchesXD), as frmDrawSingle.LoadDrawMS does with one pair (a and b) in each slot.
    ''' </summary>
    Private Sub LoadDrawMD(ByVal q As Object)
        Dim i, g As Integer
        ' All 127 slots are cleared. Score labels exist only as sc65 to sc127, one for each of
        ' games 1 to 63.
        For i = 1 To 127
            ShowSlot(i, "a", "", "")
            ShowSlot(i, "b", "", "")
            If i > 64 Then Panel_Draws.Controls("sc" & i).Text = ""
        Next
        q.ConnectionString = dbConn
        q.Where.TournamentID.Value = lTournamentID
        q.Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
        q.Query.Load("AND")
        ' With no matches, the bracket stays empty.
        If q.RowCount = 0 Then Exit Sub
        q.Rewind()
        Do While Not q.EOF
            ' Game g fills slots 2g-1 and 2g and score label sc(64+g). For example, game 5 fills
            ' slots 9 and 10 and label sc69.
            g = CInt(q.GameNo)
            ShowSlot(2 * g - 1, "a", q.PlayerName1a, q.CountryName1a)
            ShowSlot(2 * g - 1, "b", q.PlayerName1b, q.CountryName1b)
            ShowSlot(2 * g, "a", q.PlayerName2a, q.CountryName2a)
            ShowSlot(2 * g, "b", q.PlayerName2b, q.CountryName2b)
            Panel_Draws.Controls("sc" & (64 + g)).Text = Trim(q.Score1 & " " & q.Score2 & " " & q.Score3)
            ' Game 63 is the final, and its winning pair goes into slot 127. Both IDs are compared
            ' as strings. Any WinID other than ID1 puts the second pair there.
            If g = 63 AndAlso Not q.IsColumnNull("WinID") Then
                If CStr(q.WinID) = CStr(q.ID1) Then
                    ShowSlot(127, "a", q.PlayerName1a, q.CountryName1a)
                    ShowSlot(127, "b", q.PlayerName1b, q.CountryName1b)
                Else
                    ShowSlot(127, "a", q.PlayerName2a, q.CountryName2a)
                    ShowSlot(127, "b", q.PlayerName2b, q.CountryName2b)
                End If
            End If
            q.MoveNext()
        Loop
    End Sub

    ''' <summary>Shows one player of a pair (Side "a" or "b") with the small flag; an empty name clears it.</summary>
    Private Sub ShowSlot(ByVal Slot As Integer, ByVal Side As String, ByVal PlayerName As String, ByVal Country As String)
        Panel_Draws.Controls("lbl_Name" & Slot & Side).Text = PlayerName
        ' An empty name clears the flag instead of looking one up.
        CType(Panel_Draws.Controls("flag_" & Slot & Side), PictureBox).Image = If(PlayerName = "", Nothing, GetSamllFlagIcon(Country))
    End Sub

End Class
