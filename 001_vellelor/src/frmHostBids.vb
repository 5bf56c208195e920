''' <summary>
''' Runs a host-city bid among four candidate country and city pairs. On load the same ordered
''' country list fills all four combos. Start validates the inputs and then runs three random
''' knockout rounds, showing a progress popup for each. The one candidate left becomes the host and
''' is stored in BidWinCountry and BidWinCity. Afterwards the Close button's caption changes, so
''' closing the form signals that the wizard should continue.
''' </summary>
Public Class frmHostBids
    ''' <summary>
    ''' Set only when the form closes. It is True when the button caption is no longer "Close",
    ''' which happens only after a finished bidding run.
    ''' </summary>
    Public lCoutinueWizard As Boolean


    ''' <summary>
    ''' The caption doubles as state. Before bidding it reads "Close" and the flag stays False.
    ''' After bidding it reads "Next &gt;", and any caption other than "Close" sets the flag True.
    ''' </summary>
    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        If but_Close.Text = "Close" Then
            lCoutinueWizard = False


        Else
            lCoutinueWizard = True
        End If
        Me.Close()

    End Sub
    Private Sub but_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Delete.Click

        If MsgBox("Are you sure you want to delete this tournament ?", MsgBoxStyle.YesNo, "Delete Tournament") = MsgBoxResult.Yes Then
            ' The row is deleted only if the primary-key load finds it. The current tournament is
            ' reloaded and the calendar refreshed either way, so the main window matches the
            ' database.
            Dim Tourney As New Tournaments
            With Tourney
                .ConnectionString = dbConn
                .LoadByPrimaryKey(CurrentTournament.TournamentID)
                If .RowCount > 0 Then
                    .MarkAsDeleted()
                    .Save()
                End If
            End With
            LoadCurrentTournament()
            frmMain.RefreshMainPanel_Calendar()

            Me.Close()
        End If
    End Sub

    Private Sub but_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Start.Click

        ' Checks run in order: countries, then cities, then distinct countries. The first failure
        ' focuses the control at fault and stops the run.
        If cbo_Country1.SelectedIndex = -1 Then
            MsgBox("Please select all Four Country.", MsgBoxStyle.Information, "Host bidding")
            cbo_Country1.Focus()
            Exit Sub
        End If

        If cbo_Country2.SelectedIndex = -1 Then
            MsgBox("Please select all Four Country.", MsgBoxStyle.Information, "Host bidding")
            cbo_Country2.Focus()
            Exit Sub
        End If

        If cbo_Country3.SelectedIndex = -1 Then
            MsgBox("Please select all Four Country.", MsgBoxStyle.Information, "Host bidding")
            cbo_Country3.Focus()
            Exit Sub
        End If

        If Cbo_Country4.SelectedIndex = -1 Then
            MsgBox("Please select all Four Country.", MsgBoxStyle.Information, "Host bidding")
            Cbo_Country4.Focus()
            Exit Sub
        End If

        '==== CITY

        If Trim(txt_City1.Text) = "" Then
            MsgBox("Please enter all Four City.", MsgBoxStyle.Information, "Host bidding")
            txt_City1.Focus()
            Exit Sub
        End If

        If Trim(txt_City1.Text) = "" Then
            MsgBox("Please enter all Four City.", MsgBoxStyle.Information, "Host bidding")
            txt_City1.Focus()
            Exit Sub
        End If

        If Trim(txt_City2.Text) = "" Then
            MsgBox("Please enter all Four City.", MsgBoxStyle.Information, "Host bidding")
            txt_City2.Focus()
            Exit Sub
        End If

        If Trim(txt_City3.Text) = "" Then
            MsgBox("Please enter all Four City.", MsgBoxStyle.Information, "Host bidding")
            txt_City3.Focus()
            Exit Sub
        End If


        If Trim(txt_City4.Text) = "" Then
            MsgBox("Please enter all Four City.", MsgBoxStyle.Information, "Host bidding")
            txt_City4.Focus()
            Exit Sub
        End If

        ' SelectedIndex is compared instead of the item objects. Load adds the same sorted list to
        ' every combo, so an equal index means the same country. Three checks cover all six pairs.
        If cbo_Country1.SelectedIndex = cbo_Country2.SelectedIndex OrElse cbo_Country1.SelectedIndex = cbo_Country3.SelectedIndex OrElse cbo_Country1.SelectedIndex = Cbo_Country4.SelectedIndex Then
            MsgBox("Please select different Country.", MsgBoxStyle.Information, "Host bidding")
            cbo_Country1.Focus()
            Exit Sub
        End If

        If cbo_Country2.SelectedIndex = cbo_Country3.SelectedIndex OrElse cbo_Country2.SelectedIndex = Cbo_Country4.SelectedIndex Then
            MsgBox("Please select different Country.", MsgBoxStyle.Information, "Host bidding")
            cbo_Country2.Focus()
            Exit Sub
        End If

        If cbo_Country3.SelectedIndex = Cbo_Country4.SelectedIndex Then
            MsgBox("Please select different Country.", MsgBoxStyle.Information, "Host bidding")
            cbo_Country3.Focus()
            Exit Sub
        End If


        Dim i As Integer
        Dim oInProgress As frmInProgress

        Dim oRandom As New Random
        ' Indices 0 to 4 exist, but only slots 1 to 4 are used, one per candidate panel. A True
        ' slot means that candidate has been knocked out.
        Dim bKnockoutFlag(4) As Boolean
        Dim indexWinner As Integer

        For i = 1 To 4
            bKnockoutFlag(i) = False
        Next
        ' Each of the three rounds knocks out a different candidate, so exactly one slot is still
        ' False afterwards.
        For i = 1 To 3
            oInProgress = New frmInProgress
            oInProgress.lbl_Description.Text = "Round " & i.ToString.Trim & " bidding....."
            oInProgress.Show()
            Application.DoEvents()
            Pause(2.0)


            '---- get random rank for knockout
            Dim rndVal As Integer = oRandom.Next(1, 5)
            While bKnockoutFlag(rndVal) = True
                rndVal = oRandom.Next(1, 5)
            End While
            bKnockoutFlag(rndVal) = True
            oInProgress.Close()


            oInProgress = New frmInProgress
            '----- Knockout
            oInProgress.lbl_Description.Text = KnockoutMsg(rndVal)
            oInProgress.Show()
            Pause(2.0)
            oInProgress.Close()

        Next

        ' Takes the first unflagged slot, which is the only one. For example, knockouts 2, 4 and 1
        ' leave slot 3 as the winner.
        For i = 1 To 4
            If bKnockoutFlag(i) = False Then
                indexWinner = i
                Exit For
            End If
        Next


        oInProgress = New frmInProgress
        ' Besides returning the message, HostWinMsg writes the winner into BidWinCountry and
        ' BidWinCity.
        oInProgress.lbl_Description.Text = HostWinMsg(indexWinner)
        oInProgress.Show()
        Pause(2.0)
        oInProgress.Close()

        ' Hiding Delete and disabling Start prevent a second run. The new caption makes the Close
        ' button continue the wizard.
        but_Delete.Visible = False
        but_Start.Enabled = False

        but_Close.Text = "Next >"

    End Sub

    ''' <summary>
    ''' Maps candidate index 1 to 4 to its knockout text and disables that candidate's panel. The
    ''' Case Else text is never reached from but_Start_Click, because rndVal is always 1 to 4.
    ''' </summary>
    Private Function KnockoutMsg(ByVal index As Integer) As String

        Select Case index
            Case 1
                panel_Host1.Enabled = False
                Return ("knockout " & txt_City1.Text & ", ") & cbo_Country1.Items(cbo_Country1.SelectedIndex).Name

            Case 2
                panel_Host2.Enabled = False

                Return ("knockout " & txt_City2.Text & ", ") & cbo_Country2.Items(cbo_Country2.SelectedIndex).Name

            Case 3
                panel_Host3.Enabled = False
                Return ("knockout " & txt_City3.Text & ", ") & cbo_Country3.Items(cbo_Country3.SelectedIndex).Name

            Case 4
                panel_Host4.Enabled = False
                Return ("knockout " & txt_City4.Text & ", ") & Cbo_Country4.Items(Cbo_Country4.SelectedIndex).Name
            Case Else
                Return "knockout in progress...."
        End Select
    End Function

    ''' <summary>
    ''' Same index mapping as KnockoutMsg, but it records the winning country name and city text
    ''' instead of disabling a panel.
    ''' </summary>
    Private Function HostWinMsg(ByVal index As Integer) As String

        Select Case index
            Case 1
                BidWinCountry = cbo_Country1.Items(cbo_Country1.SelectedIndex).Name
                BidWinCity = txt_City1.Text
                Return ("Host go to " & txt_City1.Text & ", ") & cbo_Country1.Items(cbo_Country1.SelectedIndex).Name
            Case 2
                BidWinCountry = cbo_Country2.Items(cbo_Country2.SelectedIndex).Name
                BidWinCity = txt_City2.Text
                Return ("Host go to " & txt_City2.Text & ", ") & cbo_Country2.Items(cbo_Country2.SelectedIndex).Name

            Case 3
                BidWinCountry = cbo_Country3.Items(cbo_Country3.SelectedIndex).Name
                BidWinCity = txt_City3.Text
                Return ("Host go to " & txt_City3.Text & ", ") & cbo_Country3.Items(cbo_Country3.SelectedIndex).Name

            Case 4
                BidWinCountry = Cbo_Country4.Items(Cbo_Country4.SelectedIndex).Name
                BidWinCity = txt_City4.Text
                Return ("Host go to " & txt_City4.Text & ", ") & Cbo_Country4.Items(Cbo_Country4.SelectedIndex).Name

            Case Else
                Return "knockout in progress...."
        End Select
    End Function


    Private Sub frmHostBids_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Declared without a type, so late binding lets any of the three classes run the same With
        ' block. Each must expose Query, EOF, MoveNext, CountryName and CountryID.
        Dim oCountry
        ' Levels 91 and 92 list countries from the team views. Any other level, or no current
        ' tournament yet (bidding from a new edition's dialog), lists all countries.
        Select Case If(CurrentTournament.RowCount > 0, CurrentTournament.Level, 0)
            Case 91
                oCountry = New V_Country_TeamMen
            Case 92
                oCountry = New V_Country_TeamWomen
            Case Else
                oCountry = New Countries
        End Select
        With oCountry
            .ConnectionString = dbConn

            ' Sorting by name gives all four combos the same order, which the SelectedIndex
            ' distinctness checks in but_Start_Click rely on.
            .Query.AddOrderBy("CountryName", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.Load()
            ' An empty result leaves the combos empty, so Start can never pass validation.
            If .RowCount > 0 Then
                Do While Not .EOF
                    cbo_Country1.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                    cbo_Country2.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                    cbo_Country3.Items.Add(New ComboBoxItems(.CountryName, .CountryID))
                    Cbo_Country4.Items.Add(New ComboBoxItems(.CountryName, .CountryID))

                    .MoveNext()
                Loop
            End If
        End With
    End Sub
End Class
