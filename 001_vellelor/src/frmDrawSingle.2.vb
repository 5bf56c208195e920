Option Explicit On 

Partial Public Class frmDrawSingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the tournament with TournamentID to title the window, then fills the draw for event
    ''' "MS" or "WS". Any other event code leaves the draw empty.
    ''' </summary>
    Public Sub PassData(ByVal EventType As String, ByVal TournamentID As Integer)
        ' Set first because the title and the branch below both read it.
        levent = EventType
        lTournamentID = TournamentID

        Dim qTournaments As New V_Tournaments
        With qTournaments
            .ConnectionString = dbConn
            .Where.TournamentID.Value = TournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                ' The first four characters of StartDate are shown as the year. A StartDate
                ' shorter than four characters throws. With no matching row, the title keeps its
                ' previous text.
                Me.Text = .TournamentName & " " & .StartDate.Substring(0, 4) & " - " & levent
            End If
        End With

        If levent = "MS" Then
            ' Declared as Object so the MS and WS views both go through the same loader.
            Dim qMatchesMS As Object = New V_MatchesMS
            LoadDrawMS(qMatchesMS)
        ElseIf levent = "WS" Then
            Dim qMatchesWS As Object = New V_MatchesWS
            LoadDrawMS(qMatchesWS)
        End If

    End Sub

    ''' <summary>
    ''' Fills the bracket from the event's matches (an unloaded V_MatchesMS or V_MatchesWS). Game g
    ''' (1 to 63) puts its players in slots 2g-1 and 2g and its score under slot 64+g, where its
    ''' winner stands as a player of the next game (see UpdateWinIDToNextMatch); the final's winner
    ''' takes slot 127. Slots of games not yet played stay empty.
    ''' </summary>
    Private Sub LoadDrawMS(ByVal q As Object)
        Dim i, g As Integer
        For i = 1 To 127
            ShowSlot(i, "", "")
            If i > 64 Then Panel_Draws.Controls("sc" & i).Text = ""
        Next
        q.ConnectionString = dbConn
        q.Where.TournamentID.Value = lTournamentID
        q.Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
        q.Query.Load("AND")
        If q.RowCount = 0 Then Exit Sub
        q.Rewind()
        Do While Not q.EOF
            g = CInt(q.GameNo)
            ShowSlot(2 * g - 1, q.Name1, q.Country1)
            ShowSlot(2 * g, q.Name2, q.Country2)
            Panel_Draws.Controls("sc" & (64 + g)).Text = Trim(q.Score1 & " " & q.Score2 & " " & q.Score3)
            If g = 63 AndAlso Not q.IsColumnNull("WinID") Then
                If CStr(q.WinID) = CStr(q.ID1) Then ShowSlot(127, q.Name1, q.Country1) Else ShowSlot(127, q.Name2, q.Country2)
            End If
            q.MoveNext()
        Loop
    End Sub

    ''' <summary>Shows a player's name and small flag in a slot; an empty name clears the slot.</summary>
    Private Sub ShowSlot(ByVal Slot As Integer, ByVal PlayerName As String, ByVal Country As String)
        Panel_Draws.Controls("lbl_Name" & Slot).Text = PlayerName
        CType(Panel_Draws.Controls("flag_" & Slot), PictureBox).Image = If(PlayerName = "", Nothing, GetSamllFlagIcon(Country))
    End Sub

End Class
