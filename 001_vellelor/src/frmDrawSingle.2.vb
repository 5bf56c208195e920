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

End Class
