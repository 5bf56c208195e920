' Works out the points the winner and loser of a match earn from each side's stored ranking rows.
' CalculateRankingPoint uses WinID and lID1 to decide which of a and b is the winner. It then runs
' one V_RankDetails query per side over the 366 days up to CurrentTournament.StartDate, limited to
' "MD" rows. The row sums and averages feed a formula, and the form's WinnerPoint and LoserPoint
' take the results only when they beat each side's index-10 value.
Imports MyGeneration.dOOdads

Partial Public Class frmLiveDouble
    Inherits System.Windows.Forms.Form

    Private Sub CalculateRankingPoint()
        Dim R As New V_RankDetails
        Dim s As New V_RankDetails
        Dim LastDate As String
        Dim mDate As String
        Dim myType As String
        Dim TotalPoint As Integer, TotalPoint1 As Integer, WinnerPoint As Integer, LoserPoint As Integer
        Dim TotalCount As Integer, TotalCount1 As Integer
        Dim WinnerID As Integer, WinnerRank As Integer, WinnerPlayoffAdv As Integer
        Dim LoserID As Integer, LoserRank As Integer, LoserPlayoffAdv As Integer
        Dim WinnerDateParam As WhereParameter
        Dim LoserDateParam As WhereParameter

        ' Indexes 8, 9 and 10 supply the ID, the rank used as the query key and the threshold
        ' checked at the end. Which array counts as the winner depends only on WinID equalling
        ' lID1.
        If WinID = lID1 Then
            WinnerID = a(8) : WinnerRank = a(9) : WinnerPlayoffAdv = a(10)
            LoserID = b(8) : LoserRank = b(9) : LoserPlayoffAdv = b(10)
        Else
            WinnerID = b(8) : WinnerRank = b(9) : WinnerPlayoffAdv = b(10)
            LoserID = a(8) : LoserRank = a(9) : LoserPlayoffAdv = a(10)
        End If

        myType = "MD"
        ' The lower bound goes through DisplayDate, Format and SQLiteDate. The upper bound,
        ' LastDate, is StartDate used unchanged.
        mDate = DateAdd(DateInterval.Day, -366, CDate(DisplayDate(CurrentTournament.StartDate)))
        mDate = Format(CDate(mDate), "dd-MMM-yyyy")
        mDate = SQLiteDate(mDate)

        LastDate = CurrentTournament.StartDate
        TotalPoint = 0 : TotalPoint1 = 0 : WinnerPoint = 0 : LoserPoint = 0 : TotalCount = 0 : TotalCount1 = 0
        ' winner
        If WinnerID <> 999999 AndAlso WinnerRank <> 0 Then
            ' This query runs only when WinnerID is not 999999 and WinnerRank is nonzero.
            ' Otherwise TotalPoint and TotalCount stay 0.
            With R
                .ConnectionString = dbConn
                .Where.CompletedDate.Value = mDate
                .Where.CompletedDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
                ' TearOff adds a second CompletedDate condition, so the column is bounded on both
                ' sides. Load("AND") joins all the conditions with AND.
                WinnerDateParam = .Where.TearOff.CompletedDate
                WinnerDateParam.Value = LastDate
                WinnerDateParam.Operator = WhereParameter.Operand.LessThanOrEqual

                .Where.ID.Conjuction = WhereParameter.Conj.And_
                .Where.ID.Value = WinnerRank
                .Where.ID.Operator = WhereParameter.Operand.Equal

                .Where.Events.Conjuction = WhereParameter.Conj.And_
                .Where.Events.Value = myType
                .Where.Events.Operator = WhereParameter.Operand.Equal

                .Query.AddOrderBy("Events", WhereParameter.Dir.ASC)
                .Query.AddOrderBy("ID", WhereParameter.Dir.ASC)
                .Query.AddOrderBy("Points", WhereParameter.Dir.DESC)

                ' Events and ID are fixed by equality, so the Points DESC ordering decides which
                ' rows are kept. TotalPoint is therefore the sum of at most the ten highest-point
                ' rows.
                .Query.Top = 10
                .Query.Load("AND")

                ' RowCount becomes the divisor for the average. Rewind puts the cursor on the
                ' first row before summing.
                If .RowCount > 0 Then
                    TotalCount = .RowCount
                    .Rewind()
                    Do While Not .EOF
                        TotalPoint = TotalPoint + .Points
                        .MoveNext()
                    Loop
                End If
            End With
        End If

        ' loser
        If LoserID <> 999999 AndAlso LoserRank <> 0 Then
            ' This is the same query keyed on LoserRank, and it fills TotalPoint1 and TotalCount1.
            With s
                .ConnectionString = dbConn
                .Where.CompletedDate.Value = mDate
                .Where.CompletedDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
                LoserDateParam = .Where.TearOff.CompletedDate
                LoserDateParam.Value = LastDate
                LoserDateParam.Operator = WhereParameter.Operand.LessThanOrEqual

                .Where.ID.Conjuction = WhereParameter.Conj.And_
                .Where.ID.Value = LoserRank
                .Where.ID.Operator = WhereParameter.Operand.Equal

                .Where.Events.Conjuction = WhereParameter.Conj.And_
                .Where.Events.Value = myType
                .Where.Events.Operator = WhereParameter.Operand.Equal

                .Query.AddOrderBy("Events", WhereParameter.Dir.ASC)
                .Query.AddOrderBy("ID", WhereParameter.Dir.ASC)
                .Query.AddOrderBy("Points", WhereParameter.Dir.DESC)

                .Query.Top = 10
                .Query.Load("AND")

                If .RowCount > 0 Then
                    TotalCount1 = .RowCount
                    .Rewind()
                    Do While Not .EOF
                        TotalPoint1 = TotalPoint1 + .Points
                        .MoveNext()
                    Loop
                End If
            End With
        End If

        ' Example: winner rows summing 300 over 3 rows and loser rows summing 200 give WinnerPoint
        ' = 100 + 2 = 102. With no winner points and a loser total of 250, the result is 1 + 2.5,
        ' which VB rounds to 4 when storing it in an Integer.
        If TotalPoint = 0 AndAlso TotalPoint1 = 0 Then
            WinnerPoint = 2
        ElseIf TotalPoint = 0 Then
            WinnerPoint = 1 + (TotalPoint1 / 100)
        Else
            WinnerPoint = (TotalPoint / TotalCount) + (TotalPoint1 / 100)
        End If

        ' A positive TotalPoint1 implies at least one row, so TotalCount1 is nonzero here. With
        ' 200 over 4 rows, LoserPoint = 50.
        If TotalPoint1 > 0 Then LoserPoint = (TotalPoint1 / TotalCount1)

        ' The locals shadow the form's fields, so Me. is needed. The form values change only on a
        ' strictly greater result; otherwise they keep their earlier values.
        If WinnerPoint > WinnerPlayoffAdv Then Me.WinnerPoint = WinnerPoint
        If LoserPoint > LoserPlayoffAdv Then Me.LoserPoint = LoserPoint
    End Sub

    ''' <summary>
    ''' Groups seven string fields for one match record, including both player names and the score.
    ''' </summary>
    Private Structure H2H
        Public TournamentName As String
        Public StartDate As String
        Public RoundName As String
        Public CountryName As String
        Public PlayerName1 As String
        Public PlayerName2 As String
        Public Score As String
    End Structure

    Private Structure WinInfo

        Public WinType As String
        Public ErrorType As Integer
    End Structure


End Class
