' Loads one tournament by ID and fills the form's tabs from it. Passdata sets the filter, runs the
' query, then calls each tab loader. The winner tab is filled only for a completed tournament, and
' the form ends on the matches tab.
Imports vellelor.bcmwee
Imports System.Data.OleDb
Partial Public Class frmTournamentTeam
    Inherits System.Windows.Forms.Form

    Private Tournament As New V_Tournaments
    Private RoundName As String = ""
    Private ran As New Random
    ''' <summary>
    ''' A bound of 10 gives eleven elements, indexes 0 through 10.
    ''' </summary>
    Dim a(10) As Integer
    Dim b(10) As Integer
    Private CountryIDWin(4) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Entry point for the form, as frmTournament.Passdata: stores the ID, loads that tournament,
    ''' then fills every tab from it and opens on the matches tab.
    ''' </summary>
    Public Sub Passdata(ByVal TournamentID As Integer)
        lTournamentID = TournamentID
        With Tournament
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            ' The query must run before the tab loaders below, since they read the loaded
            ' tournament.
            .Query.Load("AND")
        End With

        Load_OrginazationTab()
        Load_SeedTab()
        Load_GroupStageTab()
        Load_KonckOutStageTab()
        ' The matches tab shows whichever round GetInCompleteRound returns.
        Load_MatchesTab(GetInCompleteRound())
        ' Any status other than "Completed" hides the winner list and cup picture.
        If Tournament.Status = "Completed" Then
            Load_WinnerTab()
        Else
            lst_Winner.Visible = False
            Pic_Cup.Visible = False
        End If

        ' Index 4 selects the fifth tab.
        TabControl_TournamentTeam.SelectedTabIndex = 4
        Playing = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
