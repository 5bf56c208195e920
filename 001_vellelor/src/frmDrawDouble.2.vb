Partial Public Class frmDrawDouble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the event code and tournament ID in fields, titles the window from the tournament
    ''' row, then loads the matching bracket. Call it once the form exists.
    ''' </summary>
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
            ' Only the TournamentID equality clause is set, so the "AND" joins nothing extra.
            .Query.Load("AND")
            ' If no tournament has this ID, the window keeps its existing title and the bracket
            ' still loads.
            If .RowCount > 0 Then
                ' Takes the first four characters of StartDate as the year, so StartDate must be
                ' at least four characters long and start with the year; a shorter value throws
                ' here.
                Me.Text = .TournamentName & " " & .StartDate.Substring(0, 4) & " - " & levent
            End If
        End With

        ' Only "MD", "WD" and "XD" load anything; any other code leaves the bracket empty without
        ' an error.
        Select Case levent
            Case "MD"
                v_matchesMD = New V_MatchesMD
                LoadDrawMD(v_matchesMD)
            Case "WD"
                v_matchesWD = New V_MatchesWD
                ' Women's and mixed doubles go through the same LoadDrawMD as men's, so it must
                ' accept all three view types.
                LoadDrawMD(v_matchesWD)
            Case "XD"
                v_matchesXD = New V_MatchesXD
                LoadDrawMD(v_matchesXD)
        End Select

    End Sub

End Class
