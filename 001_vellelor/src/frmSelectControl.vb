''' <summary>
''' Shows the two sides of one match, with one player per side for singles or two for doubles, and
''' lets the user choose one side. The caller first calls Passdata with a tournament ID, an event
''' code and a match ID. Passdata picks one of five loaders, and each loader queries its view
''' filtered on both IDs, fills the flag pictures and labels, and caches each side's ID and display
''' name in private fields. Either pick button copies that side's cached values into
''' PickUserControlID and PickName and closes the form, so the caller reads those fields afterwards.
''' </summary>
Public Class frmSelectControl
    ''' <summary>
    ''' Set only by the two pick buttons, so if the form closes any other way this keeps whatever it
    ''' held before (0 on a fresh form); PickName behaves the same (Nothing on a fresh form).
    ''' </summary>
    Public PickUserControlID As Integer
    Public PickName As String
    ''' <summary>
    ''' Side IDs cached by the loader and read by the pick buttons; they stay 0 if no loader found a
    ''' row.
    ''' </summary>
    Private lID1 As Integer
    Private lID2 As Integer

    Private lTournamentID As Integer
    Private lMatchID As Integer
    Private levents As String

    ''' <summary>
    ''' Display strings for each side, built by the loader in the same step that sets lID1 and lID2,
    ''' so each ID and its name always come from the same row.
    ''' </summary>
    Private lName1 As String
    Private lName2 As String

    ''' <summary>
    ''' Must run before the user can pick, because it is the only path that fills the cached IDs and
    ''' names. An event code other than the five listed runs no loader, so the labels keep their
    ''' designer values and a pick returns 0 and Nothing.
    ''' </summary>
    Public Sub Passdata(ByVal TournamentID As Integer, ByVal Events As String, ByVal MatchID As Integer)
        levents = Events
        lTournamentID = TournamentID
        lMatchID = MatchID

        ' MS and WS go to the one-player-per-side loaders, and MD, WD and XD go to the four-slot
        ' loaders.
        Select Case levents
            Case "MS"
                LoadPlayerDetailsMS()
            Case "MD"
                LoadPlayerDetailsMD()
            Case "WS"
                LoadPlayerDetailsWS()
            Case "WD"
                LoadPlayerDetailsWD()
            Case "XD"
                LoadPlayerDetailsXD()
        End Select


    End Sub

    Private Sub LoadPlayerDetailsMS()
        Dim Vmatches As New V_MatchesMS

        With Vmatches
            .ConnectionString = dbConn
            ' The filter has two parameters, TournamentID equal to the passed value joined by And
            ' to MatchID equal to the passed value, so the query is narrowed to a single match.
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            ' When no row matches, nothing on the form changes and the cached IDs and names are
            ' left as they were.
            If .RowCount > 0 Then
                ' The country value is trimmed before it is used as the flag lookup key, so
                ' trailing padding from the column does not break the lookup.
                Pic_Country1a.Image = modLib.GetBigFlagIcon(Trim(.Country1))
                lbl_PlayerName1a.Text = .Name1
                lbl_Country1a.Text = .Country1

                ' The second slot of each side is cleared with the "blank_small" flag and empty
                ' labels, since singles has only one player per side.
                Pic_Country1b.Image = modLib.GetBigFlagIcon("blank_small")
                lbl_PlayerName1b.Text = ""
                lbl_Country1b.Text = ""

                Pic_Country2a.Image = modLib.GetBigFlagIcon(Trim(.Country2))
                lbl_PlayerName2a.Text = .Name2
                lbl_Country2a.Text = .Country2

                Pic_Country2b.Image = modLib.GetBigFlagIcon("blank_small")
                lbl_PlayerName2b.Text = ""
                lbl_Country2b.Text = ""

                lID1 = .ID1
                lID2 = .ID2

                ' This uses the country code, not the country shown in the label; for example,
                ' Name1 "Lee" with CountryCode1 "MAS" gives "Lee (MAS)".
                lName1 = .Name1 & " (" & .CountryCode1 & ")"
                lName2 = .Name2 & " (" & .CountryCode2 & ")"

            End If

        End With

    End Sub

    ''' <summary>
    ''' Same steps as LoadPlayerDetailsMS but run against V_MatchesWS, with the same column names
    ''' and the same blanking of the second slots.
    ''' </summary>
    Private Sub LoadPlayerDetailsWS()
        Dim Vmatches As New V_MatchesWS

        With Vmatches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Country1a.Image = modLib.GetBigFlagIcon(Trim(.Country1))
                lbl_PlayerName1a.Text = .Name1
                lbl_Country1a.Text = .Country1

                Pic_Country1b.Image = modLib.GetBigFlagIcon("blank_small")
                lbl_PlayerName1b.Text = ""
                lbl_Country1b.Text = ""

                Pic_Country2a.Image = modLib.GetBigFlagIcon(Trim(.Country2))
                lbl_PlayerName2a.Text = .Name2
                lbl_Country2a.Text = .Country2

                Pic_Country2b.Image = modLib.GetBigFlagIcon("blank_small")
                lbl_PlayerName2b.Text = ""
                lbl_Country2b.Text = ""

                lID1 = .ID1
                lID2 = .ID2

                lName1 = .Name1 & " (" & .CountryCode1 & ")"
                lName2 = .Name2 & " (" & .CountryCode2 & ")"

            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills all four slots, with players a and b on each side, and caches one ID per side rather
    ''' than one per player.
    ''' </summary>
    Private Sub LoadPlayerDetailsMD()
        Dim Vmatches As New V_MatchesMD

        With Vmatches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Country1a.Image = modLib.GetBigFlagIcon(Trim(.CountryName1a))
                lbl_PlayerName1a.Text = .PlayerName1a
                lbl_Country1a.Text = .CountryName1a

                Pic_Country1b.Image = modLib.GetBigFlagIcon(Trim(.CountryName1b))
                lbl_PlayerName1b.Text = .PlayerName1b
                lbl_Country1b.Text = .CountryName1b

                Pic_Country2a.Image = modLib.GetBigFlagIcon(Trim(.CountryName2a))
                lbl_PlayerName2a.Text = .PlayerName2a
                lbl_Country2a.Text = .CountryName2a

                Pic_Country2b.Image = modLib.GetBigFlagIcon(Trim(.CountryName2b))
                lbl_PlayerName2b.Text = .PlayerName2b
                lbl_Country2b.Text = .CountryName2b

                lID1 = .ID1
                lID2 = .ID2

                ' Both partners go into one string, using the country names; for example, "Lee (X)
                ' / Tan (Y)" for side 1.
                lName1 = .PlayerName1a & " (" & .CountryName1a & ") / " & .PlayerName1b & " (" & .CountryName1b & ")"
                lName2 = .PlayerName2a & " (" & .CountryName2a & ") / " & .PlayerName2b & " (" & .CountryName2b & ")"

            End If

        End With



    End Sub

    ''' <summary>
    ''' Identical to LoadPlayerDetailsMD apart from querying V_MatchesWD.
    ''' </summary>
    Private Sub LoadPlayerDetailsWD()
        Dim Vmatches As New V_MatchesWD

        With Vmatches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Country1a.Image = modLib.GetBigFlagIcon(Trim(.CountryName1a))
                lbl_PlayerName1a.Text = .PlayerName1a
                lbl_Country1a.Text = .CountryName1a

                Pic_Country1b.Image = modLib.GetBigFlagIcon(Trim(.CountryName1b))
                lbl_PlayerName1b.Text = .PlayerName1b
                lbl_Country1b.Text = .CountryName1b

                Pic_Country2a.Image = modLib.GetBigFlagIcon(Trim(.CountryName2a))
                lbl_PlayerName2a.Text = .PlayerName2a
                lbl_Country2a.Text = .CountryName2a

                Pic_Country2b.Image = modLib.GetBigFlagIcon(Trim(.CountryName2b))
                lbl_PlayerName2b.Text = .PlayerName2b
                lbl_Country2b.Text = .CountryName2b

                lID1 = .ID1
                lID2 = .ID2

                lName1 = .PlayerName1a & " (" & .CountryName1a & ") / " & .PlayerName1b & " (" & .CountryName1b & ")"
                lName2 = .PlayerName2a & " (" & .CountryName2a & ") / " & .PlayerName2b & " (" & .CountryName2b & ")"

            End If

        End With

    End Sub

    ''' <summary>
    ''' Identical to LoadPlayerDetailsMD apart from querying V_MatchesXD.
    ''' </summary>
    Private Sub LoadPlayerDetailsXD()
        Dim Vmatches As New V_MatchesXD

        With Vmatches
            .ConnectionString = dbConn
            .Where.TournamentID.Value = lTournamentID
            .Where.TournamentID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Where.MatchID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.MatchID.Value = lMatchID
            .Where.MatchID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal
            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Country1a.Image = modLib.GetBigFlagIcon(Trim(.CountryName1a))
                lbl_PlayerName1a.Text = .PlayerName1a
                lbl_Country1a.Text = .CountryName1a

                Pic_Country1b.Image = modLib.GetBigFlagIcon(Trim(.CountryName1b))
                lbl_PlayerName1b.Text = .PlayerName1b
                lbl_Country1b.Text = .CountryName1b

                Pic_Country2a.Image = modLib.GetBigFlagIcon(Trim(.CountryName2a))
                lbl_PlayerName2a.Text = .PlayerName2a
                lbl_Country2a.Text = .CountryName2a

                Pic_Country2b.Image = modLib.GetBigFlagIcon(Trim(.CountryName2b))
                lbl_PlayerName2b.Text = .PlayerName2b
                lbl_Country2b.Text = .CountryName2b

                lID1 = .ID1
                lID2 = .ID2

                lName1 = .PlayerName1a & " (" & .CountryName1a & ") / " & .PlayerName1b & " (" & .CountryName1b & ")"
                lName2 = .PlayerName2a & " (" & .CountryName2a & ") / " & .PlayerName2b & " (" & .CountryName2b & ")"

            End If

        End With

    End Sub

    ''' <summary>
    ''' Publishes side 1's cached ID and name, then closes; the caller reads the public fields after
    ''' the form returns.
    ''' </summary>
    Private Sub but_Pick1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Pick1.Click
        PickUserControlID = lID1
        PickName = lName1

        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as the side 1 button but publishes lID2 and lName2.
    ''' </summary>
    Private Sub but_Pick2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Pick2.Click
        PickUserControlID = lID2
        PickName = lName2

        Me.Close()
    End Sub
End Class
