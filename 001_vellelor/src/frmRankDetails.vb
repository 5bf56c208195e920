''' <summary>
''' Shows one entry's ranking history for one event. Passdata sets a window from 366 days before the
''' given completed date up to that date. It then runs two queries on V_RankDetails for the same ID
''' and event. The first keeps the tournament IDs of the ten highest-points results. The second
''' lists every result in the window by start date, bolding points whose tournament is among those
''' ten. Finally it fills the ranking label and calls one per-event loader, which reads the lID
''' field set by Passdata, so those loaders depend on Passdata having run first.
''' </summary>
Public Class frmRankDetails
    '-----------------------------------------------------
    ' Description : To Store Player ID
    '-----------------------------------------------------
    Private lID As Integer

    ''' <summary>
    ''' Events selects both the query filter and the loader; values other than MS, WS, MD, WD and XD
    ''' still fill the grid and label but load no player details. CompletedDate is used unchanged as
    ''' the query's upper bound and goes through modLib.DisplayDate both for parsing and for
    ''' display.
    ''' </summary>
    Public Sub Passdata(ByVal Events As String, ByVal ID As Integer, ByVal CompletedDate As String, ByVal RankNo As Integer)

        '-----------------------------------------------------
        ' Description : View RankDetails 
        '-----------------------------------------------------
        Dim cl_Rank As V_RankDetails
        Dim cl_Round As V_RankDetails
        Dim I As Integer
        Dim RunningDate As String
        Dim iEndDate As String
        ' Indices 0 to 11 exist, but rows are stored from index 1 and at most ten arrive because
        ' of Query.Top, so only 1 to 10 are filled, matching the range IsTopTen scans.
        Dim iTourID(11) As Integer

        ' Going back 366 days rather than 365 makes the window one day longer than a calendar year
        ' when no 29 February falls inside it.
        RunningDate = DateAdd(DateInterval.Day, -366, CDate(modLib.DisplayDate(CompletedDate)))
        ' The date is rewritten in a fixed pattern so modLib.SQLiteDate receives a known format
        ' before converting it to the form the query compares against.
        RunningDate = Format(CDate(RunningDate), "dd-MMM-yyyy")
        RunningDate = modLib.SQLiteDate(RunningDate)

        iEndDate = CompletedDate
        lID = ID

        cl_Rank = New V_RankDetails
        cl_Round = New V_RankDetails

        With cl_Rank
            .ConnectionString = modGlobalConstants.dbConn

            .Where.CompletedDate.Value = RunningDate
            .Where.CompletedDate.Operator = MyGeneration.dOOdads.WhereParameter.Operand.GreaterThanOrEqual

            ' TearOff adds a second condition on the same column, so the window is inclusive at
            ' both ends.
            ' Each read of TearOff adds a new condition, so it is read once for both settings.
            Dim upTo = .Where.TearOff.CompletedDate
            upTo.Value = iEndDate
            upTo.Operator = MyGeneration.dOOdads.WhereParameter.Operand.LessThanOrEqual

            ' Each condition is joined with And, so a row must match the date window, this ID and
            ' this event together.
            .Where.ID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.ID.Value = ID
            .Where.ID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Where.Events.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.Events.Value = Events
            .Where.Events.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            ' Events and ID are fixed by the filter, so only the Points descending order matters;
            ' with Top 10 it yields the ten highest-scoring results in the window.
            .Query.AddOrderBy("Events", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("ID", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("Points", MyGeneration.dOOdads.WhereParameter.Dir.DESC)
            .Query.Top = 10

            .Query.Load("AND")

            If .RowCount > 0 Then
                .Rewind()
                ' Starting at 1 keeps slot 0 empty and puts the tenth row at index 10, inside the
                ' array's bounds.
                I = 1

                Do While Not .EOF
                    iTourID(I) = .TournamentID
                    I = I + 1
                    .MoveNext()
                Loop
            End If
        End With

        ' Same filter as above but with no row limit and a start-date order, so the grid shows
        ' every result in the window chronologically.
        With cl_Round
            .ConnectionString = modGlobalConstants.dbConn

            .Where.CompletedDate.Value = RunningDate
            .Where.CompletedDate.Operator = MyGeneration.dOOdads.WhereParameter.Operand.GreaterThanOrEqual

            Dim upTo = .Where.TearOff.CompletedDate
            upTo.Value = iEndDate
            upTo.Operator = MyGeneration.dOOdads.WhereParameter.Operand.LessThanOrEqual

            .Where.ID.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.ID.Value = ID
            .Where.ID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Where.Events.Conjuction = MyGeneration.dOOdads.WhereParameter.Conj.And
            .Where.Events.Value = Events
            .Where.Events.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.AddOrderBy("Events", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("ID", MyGeneration.dOOdads.WhereParameter.Dir.ASC)
            .Query.AddOrderBy("StartDate", MyGeneration.dOOdads.WhereParameter.Dir.ASC)

            .Query.Load("AND")

            If .RowCount > 0 Then
                Dim Tourname As String
                .Rewind()
                I = 0

                Do While Not .EOF
                    ' Substring(0, 4) takes the first four characters of StartDate and throws if
                    ' the value is shorter than that.
                    Tourname = .StartDate.Substring(0, 4) & " " & .TournamentName & " " & .Name

                    lst_RankDetails.Rows.Add()
                    lst_RankDetails.Rows(I).Height = 21
                    lst_RankDetails.Rows(I).Cells(0).Value = I + 1

                    ' A PermanentHost of 0 shows the "BWF" flag instead of the host country's
                    ' flag.
                    If .PermanentHost = 0 Then
                        lst_RankDetails.Rows(I).Cells(1).Value = modLib.GetSamllFlagIcon("BWF")
                    Else
                        lst_RankDetails.Rows(I).Cells(1).Value = modLib.GetSamllFlagIcon(.HostCountry)
                    End If

                    ' The flag cell's Tag carries the tournament ID, and the name cell's Tag holds
                    ' the name followed by the year, the reverse of its displayed text.
                    lst_RankDetails.Rows(I).Cells(1).Tag = .TournamentID

                    lst_RankDetails.Rows(I).Cells(2).Value = Tourname
                    lst_RankDetails.Rows(I).Cells(2).Tag = .TournamentName & " " & .StartDate.Substring(0, 4)
                    lst_RankDetails.Rows(I).Cells(3).Value = modLib.DisplayDate(.CompletedDate)
                    lst_RankDetails.Rows(I).Cells(4).Value = modLib.RoundName(.Round)
                    lst_RankDetails.Rows(I).Cells(5).Value = .Points

                    ' Bold marks results whose tournament is among the ten best found by the first
                    ' query; all other results are explicitly set to regular weight.
                    If IsTopTen(.TournamentID, iTourID) Then
                        lst_RankDetails.Rows(I).Cells(5).Style.Font = New Font(Me.Font, FontStyle.Bold)
                    Else
                        lst_RankDetails.Rows(I).Cells(5).Style.Font = New Font(Me.Font, FontStyle.Regular)
                    End If

                    .MoveNext()
                    I = I + 1
                Loop

                ' This runs only when at least one row was added, so Rows(0) exists.
                lst_RankDetails.Rows(0).Selected = False
            End If
        End With

        ' The label shows the rank and both window bounds converted back to display form.
        lbl_CurrentRanking1.Text = "Ranking : " & RankNo.ToString.Trim & "   [ " & modLib.DisplayDate(RunningDate) & " - " & modLib.DisplayDate(iEndDate) & " ]"

        ' Singles events hide the second player's group and controls; every other value, including
        ' unrecognised ones, shows them.
        If Events = "MS" OrElse Events = "WS" Then
            gbx_Picture2.Visible = False

            Pic_Player2.Visible = False
            Pic_Country2.Visible = False
            lbl_PlayerName2.Visible = False
            lbl_Country2.Visible = False
        Else
            gbx_Picture2.Visible = True

            Pic_Player2.Visible = True
            Pic_Country2.Visible = True
            lbl_PlayerName2.Visible = True
            lbl_Country2.Visible = True
        End If

        ' Each case calls the loader whose view matches the event; no case applies to an unmatched
        ' value, so the photo and name controls keep their designer values.
        Select Case Events
            Case "MS"
                LoadPlayerDetailsMS()
            Case "WS"
                LoadPlayerDetailsWS()
            Case "MD"
                LoadPlayerDetailsMD()
            Case "WD"
                LoadPlayerDetailsWD()
            Case "XD"
                LoadPlayerDetailsXD()
        End Select
    End Sub

    Private Sub but_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_Close.Click
        '-----------------------------------------------------
        ' Description : Close
        '-----------------------------------------------------
        Me.Close()

    End Sub
    ''' <summary>
    ''' Linear scan over slots 1 to 10 of the array filled by Passdata; returns True on the first
    ''' match and False otherwise.
    ''' </summary>
    Private Function IsTopTen(ByVal TournamentID As Integer, ByVal TourID() As Integer) As Boolean
        '-----------------------------------------------------
        ' Description : Is Top Ten
        '-----------------------------------------------------
        Dim I As Integer
        Dim bTen As Boolean = False

        For I = 1 To 10
            If TournamentID = TourID(I) Then
                Return True
            End If
        Next I

        Return bTen
    End Function

    ''' <summary>
    ''' Looks up lID in V_MS and fills only the first player's photo, flag and labels. If no row
    ''' matches, the controls are left as they were. The flag lookup uses the trimmed country name,
    ''' while the label shows it as stored.
    ''' </summary>
    Private Sub LoadPlayerDetailsMS()
        '-----------------------------------------------------
        ' Description : Load Player Photo 
        '-----------------------------------------------------
        Dim cl As V_MS

        cl = New V_MS

        With cl
            .ConnectionString = modGlobalConstants.dbConn

            .Where.MSID.Value = lID
            .Where.MSID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1.Image = modLib.GetPlayerPhoto(.PlayerName)
                Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(.CountryName))

                lbl_PlayerName1.Text = .PlayerName
                lbl_Country1.Text = .CountryName
            End If
        End With
    End Sub

    Private Sub LoadPlayerDetailsWS()
        '-----------------------------------------------------
        ' Description : Load Player Photo 
        '-----------------------------------------------------
        Dim cl As V_WS

        cl = New V_WS

        With cl
            .ConnectionString = modGlobalConstants.dbConn

            .Where.WSID.Value = lID
            .Where.WSID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1.Image = modLib.GetPlayerPhoto(.PlayerName)
                Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(.CountryName))

                lbl_PlayerName1.Text = .PlayerName
                lbl_Country1.Text = .CountryName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Like the singles loaders, but one V_MD row also supplies the second player through the _1
    ''' columns, which fill the second set of controls.
    ''' </summary>
    Private Sub LoadPlayerDetailsMD()
        '-----------------------------------------------------
        ' Description : Load Player Photo 
        '-----------------------------------------------------
        Dim cl As V_MD

        cl = New V_MD

        With cl
            .ConnectionString = modGlobalConstants.dbConn

            .Where.MDID.Value = lID
            .Where.MDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1.Image = modLib.GetPlayerPhoto(.PlayerName)
                Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(.CountryName))

                lbl_PlayerName1.Text = .PlayerName
                lbl_Country1.Text = .CountryName

                Pic_Player2.Image = modLib.GetPlayerPhoto(.PlayerName_1)
                Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(.CountryName_1))

                lbl_PlayerName2.Text = .PlayerName_1
                lbl_Country2.Text = .CountryName_1
            End If
        End With
    End Sub

    ''' <summary>
    ''' The V_WD view names its two players PlayerName1 and PlayerName2, feeding the first and
    ''' second sets of controls respectively.
    ''' </summary>
    Private Sub LoadPlayerDetailsWD()
        '-----------------------------------------------------
        ' Description : Load Player Photo 
        '-----------------------------------------------------
        Dim cl As V_WD

        cl = New V_WD

        With cl
            .ConnectionString = modGlobalConstants.dbConn

            .Where.WDID.Value = lID
            .Where.WDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1.Image = modLib.GetPlayerPhoto(.PlayerName1)
                Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(.CountryName1))

                lbl_PlayerName1.Text = .PlayerName1
                lbl_Country1.Text = .CountryName1

                Pic_Player2.Image = modLib.GetPlayerPhoto(.PlayerName2)
                Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(.CountryName2))

                lbl_PlayerName2.Text = .PlayerName2
                lbl_Country2.Text = .CountryName2
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same two-player mapping as the women's doubles loader, read from V_XD by XDID.
    ''' </summary>
    Private Sub LoadPlayerDetailsXD()
        '-----------------------------------------------------
        ' Description : Load Player Photo 
        '-----------------------------------------------------
        Dim cl As V_XD

        cl = New V_XD

        With cl
            .ConnectionString = modGlobalConstants.dbConn

            .Where.XDID.Value = lID
            .Where.XDID.Operator = MyGeneration.dOOdads.WhereParameter.Operand.Equal

            .Query.Load("AND")

            If .RowCount > 0 Then
                Pic_Player1.Image = modLib.GetPlayerPhoto(.PlayerName1)
                Pic_Country1.Image = modLib.GetBigFlagIcon(Trim(.CountryName1))

                lbl_PlayerName1.Text = .PlayerName1
                lbl_Country1.Text = .CountryName1

                Pic_Player2.Image = modLib.GetPlayerPhoto(.PlayerName2)
                Pic_Country2.Image = modLib.GetBigFlagIcon(Trim(.CountryName2))

                lbl_PlayerName2.Text = .PlayerName2
                lbl_Country2.Text = .CountryName2
            End If
        End With
    End Sub
End Class
