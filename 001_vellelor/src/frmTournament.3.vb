' Shows one tournament on this form. Passdata loads the tournament's record by ID, then fills the
' draws, matches, organization and seed tabs. It fills the winner tab only for completed
' tournaments. The organization tab builds its title, flag, host and date span from the loaded
' record.
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports MyGeneration.dOOdads

Partial Public Class frmTournament
    Inherits System.Windows.Forms.Form

    Public Sub Passdata(ByVal TournamentID As Integer)
        lTournamentID = TournamentID

        ' Load_OrginazationTab and the Status check below read this record, so the query must run
        ' before them.
        With Tournament
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = WhereParameter.Operand.Equal
            .Query.Load("AND")
        End With

        LoadDrawsTab()
        LoadMatches(GetInCompleteRound())

        ' display some information
        Load_OrginazationTab()
        Load_SeedTab()

        If Tournament.Status = "Completed" Then
            Load_WinnerTab()
        Else
            lst_Winner.Visible = False
        End If

        TabControl_Tournament.SelectedTabIndex = 3
        Playing = False

    End Sub


    Private Sub Load_OrginazationTab()

        ' The year is taken as the first four characters of StartDate, so a shorter value throws.
        lbl_TournamentName.Text = Tournament.TournamentName & " " & Tournament.StartDate.Substring(0, 4)

        Dim EndDate As String

        ' BWF-level events show the BWF flag instead of the host country's.
        If Tournament.Name = "BWF Events" Then
            Pic_Country.Image = GetBigFlagIcon("BWF")
        Else
            Pic_Country.Image = GetBigFlagIcon(Tournament.HostCountry)
        End If
        lbl_Level.Text = Tournament.Name
        lbl_Host.Text = Tournament.HostCity & ", " & Tournament.HostCountry

        ' the format of date is assumed dd-mmm-yyyy
        EndDate = CStr(DateAdd(DateInterval.Day, 5, CDate(DisplayDate(Tournament.StartDate))))
        ' The end date is five days after the start, so a 10-Mar-2020 start shows as 10-Mar-2020 -
        ' 15-Mar-2020.
        EndDate = Format(CDate(EndDate), "dd-MMM-yyyy")

        ' get date of the tournament
        lbl_Date.Text = DisplayDate(Tournament.StartDate) & " - " & EndDate

    End Sub

End Class
