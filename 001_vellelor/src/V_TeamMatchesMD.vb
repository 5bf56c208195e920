Imports Finisar.SQLite
Imports MyGeneration.dOOdads

''' <summary>
''' This entity sits over the V_TeamMatchesMD view. Rows are read and filtered through Where and
''' Aggregate. The insert, update and delete command builders return Nothing, so no command is
''' provided to write a row back.
''' </summary>
Public Class V_TeamMatchesMD
	Inherits SQLiteEntity

	''' <summary>
	''' QuerySource is where rows are selected from, and MappingName is the name they are mapped
	''' under. Both hold the view name, so a rename of the view has to change both strings.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_TeamMatchesMD"
		Me.MappingName = "V_TeamMatchesMD"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' WhereClause builds the filter for the next load. Each view column can be reached two ways.
    ''' The property on this class is cached, so repeated reads give back one parameter. The
    ''' same-named property on TearOff adds a new parameter every time it is read.
    ''' </summary>
    Public Class WhereClause

		''' <summary>
		''' One TearOff is created per WhereClause and reused. It holds no parameter itself, so it
		''' survives WhereClauseReset unchanged.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					' The tear-off is given this clause so its properties can reach the owning
					' entity's query.
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		#Region "WhereParameter TearOff's"
		''' <summary>
		''' Every property read here builds a new WhereParameter, registers it with the entity's
		''' query and returns it. Reading a property twice therefore adds two conditions on the same
		''' column. This is how one column can be filtered more than once, for example with a lower
		''' and an upper bound. Read a property only when that condition is wanted, because the read
		''' itself is what adds it.
		''' </summary>
		Public class TearOffWhereParameter

			''' <summary>
			''' clause is kept only to reach the owning entity through the private _entity field of
			''' WhereClause. A nested class may read it.
			''' </summary>
			Public Sub New(clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' Each condition starts with Operand.Equal and the column's typed parameter.
					' The returned object is the one the query holds, so changing its operand or
					' value after this call changes the condition the load uses.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					' The parameter is registered at read time, before the caller has set a value.
					' A property that is read and then left unset stays in the query until
					' WhereClauseReset flushes it.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GroupName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GroupName, Parameters.GroupName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Stage() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Stage, Parameters.Stage, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1Score() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1Score, Parameters.CountryID1Score, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2Score() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2Score, Parameters.CountryID2Score, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinCountryID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinCountryID, Parameters.WinCountryID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayType() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayType, Parameters.PlayType, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2, Parameters.CountryName2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2, Parameters.CountryCode2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameID, Parameters.GameID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GameNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GameNo, Parameters.GameNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayEvents, Parameters.PlayEvents, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property LineUpID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID1, Parameters.LineUpID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property LineUpID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.LineUpID2, Parameters.LineUpID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score1, Parameters.Score1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score2, Parameters.Score2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score3() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score3, Parameters.Score3, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinnerID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinnerID, Parameters.WinnerID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property GamePlayType() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GamePlayType, Parameters.GamePlayType, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchPlayEvents() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchPlayEvents, Parameters.MatchPlayEvents, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID11() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID11, Parameters.PlayerID11, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID12() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID12, Parameters.PlayerID12, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events1, Parameters.Events1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID21() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID21, Parameters.PlayerID21, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID22() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID22, Parameters.PlayerID22, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events2, Parameters.Events2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName11() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName11, Parameters.PlayerName11, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName12() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName12, Parameters.PlayerName12, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName21() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName21, Parameters.PlayerName21, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName22() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName22, Parameters.PlayerName22, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property HostCountry() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCountry, Parameters.HostCountry, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property HostCity() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.HostCity, Parameters.HostCity, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property StartDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' This is the cached form. The first read takes a parameter from TearOff, and later reads
		''' return that same object, so Where.MatchID adds one condition however often it is read.
		''' For two conditions on one column, use TearOff.MatchID instead. Example: Where.MatchID
		''' read twice gives one condition. TearOff.MatchID read twice gives two Equal conditions,
		''' and with values 5 and 7 joined by AND no row can match.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				' A Nothing slot means no parameter has been taken for this column since the last
				' reset. It says nothing about TearOff parameters on the same column.
				If _MatchID_W Is Nothing Then
					' Reading TearOff.MatchID both creates and registers the parameter. This line
					' is therefore what adds the condition, and it runs once per reset.
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property GroupName() As WhereParameter 
			Get
				If _GroupName_W Is Nothing Then
					_GroupName_W = TearOff.GroupName
				End If
				Return _GroupName_W
			End Get
		End Property

		Public ReadOnly Property Stage() As WhereParameter 
			Get
				If _Stage_W Is Nothing Then
					_Stage_W = TearOff.Stage
				End If
				Return _Stage_W
			End Get
		End Property

		Public ReadOnly Property MatchNo() As WhereParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As WhereParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
			End Get
		End Property

		Public ReadOnly Property CountryID2() As WhereParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
			End Get
		End Property

		Public ReadOnly Property CountryID1Score() As WhereParameter 
			Get
				If _CountryID1Score_W Is Nothing Then
					_CountryID1Score_W = TearOff.CountryID1Score
				End If
				Return _CountryID1Score_W
			End Get
		End Property

		Public ReadOnly Property CountryID2Score() As WhereParameter 
			Get
				If _CountryID2Score_W Is Nothing Then
					_CountryID2Score_W = TearOff.CountryID2Score
				End If
				Return _CountryID2Score_W
			End Get
		End Property

		Public ReadOnly Property WinCountryID() As WhereParameter 
			Get
				If _WinCountryID_W Is Nothing Then
					_WinCountryID_W = TearOff.WinCountryID
				End If
				Return _WinCountryID_W
			End Get
		End Property

		Public ReadOnly Property PlayType() As WhereParameter 
			Get
				If _PlayType_W Is Nothing Then
					_PlayType_W = TearOff.PlayType
				End If
				Return _PlayType_W
			End Get
		End Property

		Public ReadOnly Property CountryName1() As WhereParameter 
			Get
				If _CountryName1_W Is Nothing Then
					_CountryName1_W = TearOff.CountryName1
				End If
				Return _CountryName1_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As WhereParameter 
			Get
				If _CountryCode1_W Is Nothing Then
					_CountryCode1_W = TearOff.CountryCode1
				End If
				Return _CountryCode1_W
			End Get
		End Property

		Public ReadOnly Property CountryName2() As WhereParameter 
			Get
				If _CountryName2_W Is Nothing Then
					_CountryName2_W = TearOff.CountryName2
				End If
				Return _CountryName2_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As WhereParameter 
			Get
				If _CountryCode2_W Is Nothing Then
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property

		Public ReadOnly Property GameID() As WhereParameter 
			Get
				If _GameID_W Is Nothing Then
					_GameID_W = TearOff.GameID
				End If
				Return _GameID_W
			End Get
		End Property

		Public ReadOnly Property GameNo() As WhereParameter 
			Get
				If _GameNo_W Is Nothing Then
					_GameNo_W = TearOff.GameNo
				End If
				Return _GameNo_W
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As WhereParameter 
			Get
				If _PlayEvents_W Is Nothing Then
					_PlayEvents_W = TearOff.PlayEvents
				End If
				Return _PlayEvents_W
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As WhereParameter 
			Get
				If _LineUpID1_W Is Nothing Then
					_LineUpID1_W = TearOff.LineUpID1
				End If
				Return _LineUpID1_W
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As WhereParameter 
			Get
				If _LineUpID2_W Is Nothing Then
					_LineUpID2_W = TearOff.LineUpID2
				End If
				Return _LineUpID2_W
			End Get
		End Property

		Public ReadOnly Property Score1() As WhereParameter 
			Get
				If _Score1_W Is Nothing Then
					_Score1_W = TearOff.Score1
				End If
				Return _Score1_W
			End Get
		End Property

		Public ReadOnly Property Score2() As WhereParameter 
			Get
				If _Score2_W Is Nothing Then
					_Score2_W = TearOff.Score2
				End If
				Return _Score2_W
			End Get
		End Property

		Public ReadOnly Property Score3() As WhereParameter 
			Get
				If _Score3_W Is Nothing Then
					_Score3_W = TearOff.Score3
				End If
				Return _Score3_W
			End Get
		End Property

		Public ReadOnly Property WinnerID() As WhereParameter 
			Get
				If _WinnerID_W Is Nothing Then
					_WinnerID_W = TearOff.WinnerID
				End If
				Return _WinnerID_W
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As WhereParameter 
			Get
				If _GamePlayType_W Is Nothing Then
					_GamePlayType_W = TearOff.GamePlayType
				End If
				Return _GamePlayType_W
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As WhereParameter 
			Get
				If _MatchPlayEvents_W Is Nothing Then
					_MatchPlayEvents_W = TearOff.MatchPlayEvents
				End If
				Return _MatchPlayEvents_W
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As WhereParameter 
			Get
				If _PlayerID11_W Is Nothing Then
					_PlayerID11_W = TearOff.PlayerID11
				End If
				Return _PlayerID11_W
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As WhereParameter 
			Get
				If _PlayerID12_W Is Nothing Then
					_PlayerID12_W = TearOff.PlayerID12
				End If
				Return _PlayerID12_W
			End Get
		End Property

		Public ReadOnly Property Events1() As WhereParameter 
			Get
				If _Events1_W Is Nothing Then
					_Events1_W = TearOff.Events1
				End If
				Return _Events1_W
			End Get
		End Property

		Public ReadOnly Property ID1() As WhereParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID21() As WhereParameter 
			Get
				If _PlayerID21_W Is Nothing Then
					_PlayerID21_W = TearOff.PlayerID21
				End If
				Return _PlayerID21_W
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As WhereParameter 
			Get
				If _PlayerID22_W Is Nothing Then
					_PlayerID22_W = TearOff.PlayerID22
				End If
				Return _PlayerID22_W
			End Get
		End Property

		Public ReadOnly Property Events2() As WhereParameter 
			Get
				If _Events2_W Is Nothing Then
					_Events2_W = TearOff.Events2
				End If
				Return _Events2_W
			End Get
		End Property

		Public ReadOnly Property ID2() As WhereParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerName11() As WhereParameter 
			Get
				If _PlayerName11_W Is Nothing Then
					_PlayerName11_W = TearOff.PlayerName11
				End If
				Return _PlayerName11_W
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As WhereParameter 
			Get
				If _PlayerName12_W Is Nothing Then
					_PlayerName12_W = TearOff.PlayerName12
				End If
				Return _PlayerName12_W
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As WhereParameter 
			Get
				If _PlayerName21_W Is Nothing Then
					_PlayerName21_W = TearOff.PlayerName21
				End If
				Return _PlayerName21_W
			End Get
		End Property

		Public ReadOnly Property PlayerName22() As WhereParameter 
			Get
				If _PlayerName22_W Is Nothing Then
					_PlayerName22_W = TearOff.PlayerName22
				End If
				Return _PlayerName22_W
			End Get
		End Property

		Public ReadOnly Property TournamentName() As WhereParameter 
			Get
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		Public ReadOnly Property HostCountry() As WhereParameter 
			Get
				If _HostCountry_W Is Nothing Then
					_HostCountry_W = TearOff.HostCountry
				End If
				Return _HostCountry_W
			End Get
		End Property

		Public ReadOnly Property HostCity() As WhereParameter 
			Get
				If _HostCity_W Is Nothing Then
					_HostCity_W = TearOff.HostCity
				End If
				Return _HostCity_W
			End Get
		End Property

		Public ReadOnly Property StartDate() As WhereParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

		''' <summary>
		''' There is one cache slot per column, and each is Nothing until the first read. A new
		''' column needs a property here, one in TearOff, a new slot and a new line in
		''' WhereClauseReset, or its cached parameter survives a reset.
		''' </summary>
		Private _MatchID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _GroupName_W As WhereParameter = Nothing
		Private _Stage_W As WhereParameter = Nothing
		Private _MatchNo_W As WhereParameter = Nothing
		Private _CountryID1_W As WhereParameter = Nothing
		Private _CountryID2_W As WhereParameter = Nothing
		Private _CountryID1Score_W As WhereParameter = Nothing
		Private _CountryID2Score_W As WhereParameter = Nothing
		Private _WinCountryID_W As WhereParameter = Nothing
		Private _PlayType_W As WhereParameter = Nothing
		Private _CountryName1_W As WhereParameter = Nothing
		Private _CountryCode1_W As WhereParameter = Nothing
		Private _CountryName2_W As WhereParameter = Nothing
		Private _CountryCode2_W As WhereParameter = Nothing
		Private _GameID_W As WhereParameter = Nothing
		Private _GameNo_W As WhereParameter = Nothing
		Private _PlayEvents_W As WhereParameter = Nothing
		Private _LineUpID1_W As WhereParameter = Nothing
		Private _LineUpID2_W As WhereParameter = Nothing
		Private _Score1_W As WhereParameter = Nothing
		Private _Score2_W As WhereParameter = Nothing
		Private _Score3_W As WhereParameter = Nothing
		Private _WinnerID_W As WhereParameter = Nothing
		Private _GamePlayType_W As WhereParameter = Nothing
		Private _MatchPlayEvents_W As WhereParameter = Nothing
		Private _PlayerID11_W As WhereParameter = Nothing
		Private _PlayerID12_W As WhereParameter = Nothing
		Private _Events1_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _PlayerID21_W As WhereParameter = Nothing
		Private _PlayerID22_W As WhereParameter = Nothing
		Private _Events2_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _PlayerName11_W As WhereParameter = Nothing
		Private _PlayerName12_W As WhereParameter = Nothing
		Private _PlayerName21_W As WhereParameter = Nothing
		Private _PlayerName22_W As WhereParameter = Nothing
		Private _TournamentName_W As WhereParameter = Nothing
		Private _HostCountry_W As WhereParameter = Nothing
		Private _HostCity_W As WhereParameter = Nothing
		Private _StartDate_W As WhereParameter = Nothing

			''' <summary>
			''' WhereClauseReset needs both halves. Clearing only the slots would leave the old
			''' conditions in the query. Flushing only the query would leave the slots holding
			''' parameters the query no longer has, so setting a value on Where.MatchID afterwards
			''' would change nothing that is loaded.
			''' </summary>
			Public Sub WhereClauseReset()

			_MatchID_W = Nothing
			_TournamentID_W = Nothing
			_GroupName_W = Nothing
			_Stage_W = Nothing
			_MatchNo_W = Nothing
			_CountryID1_W = Nothing
			_CountryID2_W = Nothing
			_CountryID1Score_W = Nothing
			_CountryID2Score_W = Nothing
			_WinCountryID_W = Nothing
			_PlayType_W = Nothing
			_CountryName1_W = Nothing
			_CountryCode1_W = Nothing
			_CountryName2_W = Nothing
			_CountryCode2_W = Nothing
			_GameID_W = Nothing
			_GameNo_W = Nothing
			_PlayEvents_W = Nothing
			_LineUpID1_W = Nothing
			_LineUpID2_W = Nothing
			_Score1_W = Nothing
			_Score2_W = Nothing
			_Score3_W = Nothing
			_WinnerID_W = Nothing
			_GamePlayType_W = Nothing
			_MatchPlayEvents_W = Nothing
			_PlayerID11_W = Nothing
			_PlayerID12_W = Nothing
			_Events1_W = Nothing
			_ID1_W = Nothing
			_PlayerID21_W = Nothing
			_PlayerID22_W = Nothing
			_Events2_W = Nothing
			_ID2_W = Nothing
			_PlayerName11_W = Nothing
			_PlayerName12_W = Nothing
			_PlayerName21_W = Nothing
			_PlayerName22_W = Nothing
			_TournamentName_W = Nothing
			_HostCountry_W = Nothing
			_HostCity_W = Nothing
			_StartDate_W = Nothing
				' This runs after the slots are cleared. It removes every where parameter from the
				' query, including those added straight through TearOff, which no slot tracks.
				Me._entity.Query.FlushWhereParameters()

			End Sub
	
		''' <summary>
		''' entity is the object whose Query receives the parameters. Where passes Me, so each
		''' clause belongs to exactly one entity.
		''' </summary>
		Public Sub New(entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' TearOffWhereParameter also reads _entity through its _clause field.
		''' </summary>
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class

    ''' <summary>
    ''' Where is created on first read and then reused. Conditions built through separate reads of
    ''' Where therefore land in the same clause and the same query. FlushData sets the field back to
    ''' Nothing, and the next read builds a fresh clause with empty caches.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New WhereClause(Me)
            End If

            Return _whereClause
        End Get
    End Property

    Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' AggregateClause has the same structure as WhereClause but holds aggregate parameters. The
    ''' cached properties add a column's aggregate once, and the TearOff properties add a new one on
    ''' every read.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' entity is the object whose Query receives each aggregate parameter. Aggregate passes Me.
        ''' </summary>
        Public Sub New(entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Every read builds a new AggregateParameter for the column and adds it to the query.
		''' Reading the same property twice therefore yields two aggregates over that column, and
		''' each can be set up on its own.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(clause As AggregateClause)
				Me._clause = clause
			End Sub
		
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				' Unlike a where parameter, this one is built without an operand, only from the
				' column name and its typed parameter. The local is named where but holds an
				' aggregate.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
				' The aggregate is added at read time, before the caller configures it, so a read
				' alone puts it in the query.
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property TournamentID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property GroupName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GroupName, Parameters.GroupName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property Stage() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stage, Parameters.Stage)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property MatchNo() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchNo, Parameters.MatchNo)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property CountryID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1, Parameters.CountryID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property CountryID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2, Parameters.CountryID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property CountryID1Score() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1Score, Parameters.CountryID1Score)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property CountryID2Score() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2Score, Parameters.CountryID2Score)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property WinCountryID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinCountryID, Parameters.WinCountryID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayType() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayType, Parameters.PlayType)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property CountryName1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1, Parameters.CountryName1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property CountryName2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2, Parameters.CountryName2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property GameID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameID, Parameters.GameID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property GameNo() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GameNo, Parameters.GameNo)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayEvents, Parameters.PlayEvents)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LineUpID1, Parameters.LineUpID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.LineUpID2, Parameters.LineUpID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property Score1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score1, Parameters.Score1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property Score2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score2, Parameters.Score2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property Score3() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score3, Parameters.Score3)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property WinnerID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinnerID, Parameters.WinnerID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.GamePlayType, Parameters.GamePlayType)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchPlayEvents, Parameters.MatchPlayEvents)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID11, Parameters.PlayerID11)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID12, Parameters.PlayerID12)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property Events1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events1, Parameters.Events1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property ID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID1, Parameters.ID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayerID21() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID21, Parameters.PlayerID21)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID22, Parameters.PlayerID22)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property Events2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events2, Parameters.Events2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property ID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayerName11() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName11, Parameters.PlayerName11)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName12, Parameters.PlayerName12)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName21, Parameters.PlayerName21)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property PlayerName22() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName22, Parameters.PlayerName22)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property TournamentName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property HostCountry() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCountry, Parameters.HostCountry)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property HostCity() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.HostCity, Parameters.HostCity)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property

		Public ReadOnly Property StartDate() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where				
			End Get
		End Property


			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' One tear-off is built per AggregateClause on first read and reused after that.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffAggregateParameter

		''' <summary>
		''' This is the cached form. The first read takes a parameter from TearOff, and later reads
		''' return it unchanged. Aggregate.MatchID therefore adds at most one aggregate on MatchID
		''' between resets.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
				If _MatchID_W Is Nothing Then
					' Reading TearOff.MatchID is what registers the aggregate with the query, once
					' per reset.
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		Public ReadOnly Property TournamentID() As AggregateParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property GroupName() As AggregateParameter 
			Get
				If _GroupName_W Is Nothing Then
					_GroupName_W = TearOff.GroupName
				End If
				Return _GroupName_W
			End Get
		End Property

		Public ReadOnly Property Stage() As AggregateParameter 
			Get
				If _Stage_W Is Nothing Then
					_Stage_W = TearOff.Stage
				End If
				Return _Stage_W
			End Get
		End Property

		Public ReadOnly Property MatchNo() As AggregateParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property CountryID1() As AggregateParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
			End Get
		End Property

		Public ReadOnly Property CountryID2() As AggregateParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
			End Get
		End Property

		Public ReadOnly Property CountryID1Score() As AggregateParameter 
			Get
				If _CountryID1Score_W Is Nothing Then
					_CountryID1Score_W = TearOff.CountryID1Score
				End If
				Return _CountryID1Score_W
			End Get
		End Property

		Public ReadOnly Property CountryID2Score() As AggregateParameter 
			Get
				If _CountryID2Score_W Is Nothing Then
					_CountryID2Score_W = TearOff.CountryID2Score
				End If
				Return _CountryID2Score_W
			End Get
		End Property

		Public ReadOnly Property WinCountryID() As AggregateParameter 
			Get
				If _WinCountryID_W Is Nothing Then
					_WinCountryID_W = TearOff.WinCountryID
				End If
				Return _WinCountryID_W
			End Get
		End Property

		Public ReadOnly Property PlayType() As AggregateParameter 
			Get
				If _PlayType_W Is Nothing Then
					_PlayType_W = TearOff.PlayType
				End If
				Return _PlayType_W
			End Get
		End Property

		Public ReadOnly Property CountryName1() As AggregateParameter 
			Get
				If _CountryName1_W Is Nothing Then
					_CountryName1_W = TearOff.CountryName1
				End If
				Return _CountryName1_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1() As AggregateParameter 
			Get
				If _CountryCode1_W Is Nothing Then
					_CountryCode1_W = TearOff.CountryCode1
				End If
				Return _CountryCode1_W
			End Get
		End Property

		Public ReadOnly Property CountryName2() As AggregateParameter 
			Get
				If _CountryName2_W Is Nothing Then
					_CountryName2_W = TearOff.CountryName2
				End If
				Return _CountryName2_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2() As AggregateParameter 
			Get
				If _CountryCode2_W Is Nothing Then
					_CountryCode2_W = TearOff.CountryCode2
				End If
				Return _CountryCode2_W
			End Get
		End Property

		Public ReadOnly Property GameID() As AggregateParameter 
			Get
				If _GameID_W Is Nothing Then
					_GameID_W = TearOff.GameID
				End If
				Return _GameID_W
			End Get
		End Property

		Public ReadOnly Property GameNo() As AggregateParameter 
			Get
				If _GameNo_W Is Nothing Then
					_GameNo_W = TearOff.GameNo
				End If
				Return _GameNo_W
			End Get
		End Property

		Public ReadOnly Property PlayEvents() As AggregateParameter 
			Get
				If _PlayEvents_W Is Nothing Then
					_PlayEvents_W = TearOff.PlayEvents
				End If
				Return _PlayEvents_W
			End Get
		End Property

		Public ReadOnly Property LineUpID1() As AggregateParameter 
			Get
				If _LineUpID1_W Is Nothing Then
					_LineUpID1_W = TearOff.LineUpID1
				End If
				Return _LineUpID1_W
			End Get
		End Property

		Public ReadOnly Property LineUpID2() As AggregateParameter 
			Get
				If _LineUpID2_W Is Nothing Then
					_LineUpID2_W = TearOff.LineUpID2
				End If
				Return _LineUpID2_W
			End Get
		End Property

		Public ReadOnly Property Score1() As AggregateParameter 
			Get
				If _Score1_W Is Nothing Then
					_Score1_W = TearOff.Score1
				End If
				Return _Score1_W
			End Get
		End Property

		Public ReadOnly Property Score2() As AggregateParameter 
			Get
				If _Score2_W Is Nothing Then
					_Score2_W = TearOff.Score2
				End If
				Return _Score2_W
			End Get
		End Property

		Public ReadOnly Property Score3() As AggregateParameter 
			Get
				If _Score3_W Is Nothing Then
					_Score3_W = TearOff.Score3
				End If
				Return _Score3_W
			End Get
		End Property

		Public ReadOnly Property WinnerID() As AggregateParameter 
			Get
				If _WinnerID_W Is Nothing Then
					_WinnerID_W = TearOff.WinnerID
				End If
				Return _WinnerID_W
			End Get
		End Property

		Public ReadOnly Property GamePlayType() As AggregateParameter 
			Get
				If _GamePlayType_W Is Nothing Then
					_GamePlayType_W = TearOff.GamePlayType
				End If
				Return _GamePlayType_W
			End Get
		End Property

		Public ReadOnly Property MatchPlayEvents() As AggregateParameter 
			Get
				If _MatchPlayEvents_W Is Nothing Then
					_MatchPlayEvents_W = TearOff.MatchPlayEvents
				End If
				Return _MatchPlayEvents_W
			End Get
		End Property

		Public ReadOnly Property PlayerID11() As AggregateParameter 
			Get
				If _PlayerID11_W Is Nothing Then
					_PlayerID11_W = TearOff.PlayerID11
				End If
				Return _PlayerID11_W
			End Get
		End Property

		Public ReadOnly Property PlayerID12() As AggregateParameter 
			Get
				If _PlayerID12_W Is Nothing Then
					_PlayerID12_W = TearOff.PlayerID12
				End If
				Return _PlayerID12_W
			End Get
		End Property

		Public ReadOnly Property Events1() As AggregateParameter 
			Get
				If _Events1_W Is Nothing Then
					_Events1_W = TearOff.Events1
				End If
				Return _Events1_W
			End Get
		End Property

		Public ReadOnly Property ID1() As AggregateParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID21() As AggregateParameter 
			Get
				If _PlayerID21_W Is Nothing Then
					_PlayerID21_W = TearOff.PlayerID21
				End If
				Return _PlayerID21_W
			End Get
		End Property

		Public ReadOnly Property PlayerID22() As AggregateParameter 
			Get
				If _PlayerID22_W Is Nothing Then
					_PlayerID22_W = TearOff.PlayerID22
				End If
				Return _PlayerID22_W
			End Get
		End Property

		Public ReadOnly Property Events2() As AggregateParameter 
			Get
				If _Events2_W Is Nothing Then
					_Events2_W = TearOff.Events2
				End If
				Return _Events2_W
			End Get
		End Property

		Public ReadOnly Property ID2() As AggregateParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerName11() As AggregateParameter 
			Get
				If _PlayerName11_W Is Nothing Then
					_PlayerName11_W = TearOff.PlayerName11
				End If
				Return _PlayerName11_W
			End Get
		End Property

		Public ReadOnly Property PlayerName12() As AggregateParameter 
			Get
				If _PlayerName12_W Is Nothing Then
					_PlayerName12_W = TearOff.PlayerName12
				End If
				Return _PlayerName12_W
			End Get
		End Property

		Public ReadOnly Property PlayerName21() As AggregateParameter 
			Get
				If _PlayerName21_W Is Nothing Then
					_PlayerName21_W = TearOff.PlayerName21
				End If
				Return _PlayerName21_W
			End Get
		End Property

		Public ReadOnly Property PlayerName22() As AggregateParameter 
			Get
				If _PlayerName22_W Is Nothing Then
					_PlayerName22_W = TearOff.PlayerName22
				End If
				Return _PlayerName22_W
			End Get
		End Property

		Public ReadOnly Property TournamentName() As AggregateParameter 
			Get
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		Public ReadOnly Property HostCountry() As AggregateParameter 
			Get
				If _HostCountry_W Is Nothing Then
					_HostCountry_W = TearOff.HostCountry
				End If
				Return _HostCountry_W
			End Get
		End Property

		Public ReadOnly Property HostCity() As AggregateParameter 
			Get
				If _HostCity_W Is Nothing Then
					_HostCity_W = TearOff.HostCity
				End If
				Return _HostCity_W
			End Get
		End Property

		Public ReadOnly Property StartDate() As AggregateParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

		''' <summary>
		''' There is one slot per column. AggregateClauseReset must clear every one, and a new
		''' column needs a line there too.
		''' </summary>
		Private _MatchID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _GroupName_W As AggregateParameter = Nothing
		Private _Stage_W As AggregateParameter = Nothing
		Private _MatchNo_W As AggregateParameter = Nothing
		Private _CountryID1_W As AggregateParameter = Nothing
		Private _CountryID2_W As AggregateParameter = Nothing
		Private _CountryID1Score_W As AggregateParameter = Nothing
		Private _CountryID2Score_W As AggregateParameter = Nothing
		Private _WinCountryID_W As AggregateParameter = Nothing
		Private _PlayType_W As AggregateParameter = Nothing
		Private _CountryName1_W As AggregateParameter = Nothing
		Private _CountryCode1_W As AggregateParameter = Nothing
		Private _CountryName2_W As AggregateParameter = Nothing
		Private _CountryCode2_W As AggregateParameter = Nothing
		Private _GameID_W As AggregateParameter = Nothing
		Private _GameNo_W As AggregateParameter = Nothing
		Private _PlayEvents_W As AggregateParameter = Nothing
		Private _LineUpID1_W As AggregateParameter = Nothing
		Private _LineUpID2_W As AggregateParameter = Nothing
		Private _Score1_W As AggregateParameter = Nothing
		Private _Score2_W As AggregateParameter = Nothing
		Private _Score3_W As AggregateParameter = Nothing
		Private _WinnerID_W As AggregateParameter = Nothing
		Private _GamePlayType_W As AggregateParameter = Nothing
		Private _MatchPlayEvents_W As AggregateParameter = Nothing
		Private _PlayerID11_W As AggregateParameter = Nothing
		Private _PlayerID12_W As AggregateParameter = Nothing
		Private _Events1_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _PlayerID21_W As AggregateParameter = Nothing
		Private _PlayerID22_W As AggregateParameter = Nothing
		Private _Events2_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _PlayerName11_W As AggregateParameter = Nothing
		Private _PlayerName12_W As AggregateParameter = Nothing
		Private _PlayerName21_W As AggregateParameter = Nothing
		Private _PlayerName22_W As AggregateParameter = Nothing
		Private _TournamentName_W As AggregateParameter = Nothing
		Private _HostCountry_W As AggregateParameter = Nothing
		Private _HostCity_W As AggregateParameter = Nothing
		Private _StartDate_W As AggregateParameter = Nothing

			''' <summary>
			''' AggregateClauseReset clears the slots and then flushes the aggregates from the
			''' query. Skipping either half puts the cached properties and the query out of step.
			''' Either old aggregates are still queried, or cached objects are no longer in the
			''' query.
			''' </summary>
			Public Sub AggregateClauseReset()

			_MatchID_W = Nothing
			_TournamentID_W = Nothing
			_GroupName_W = Nothing
			_Stage_W = Nothing
			_MatchNo_W = Nothing
			_CountryID1_W = Nothing
			_CountryID2_W = Nothing
			_CountryID1Score_W = Nothing
			_CountryID2Score_W = Nothing
			_WinCountryID_W = Nothing
			_PlayType_W = Nothing
			_CountryName1_W = Nothing
			_CountryCode1_W = Nothing
			_CountryName2_W = Nothing
			_CountryCode2_W = Nothing
			_GameID_W = Nothing
			_GameNo_W = Nothing
			_PlayEvents_W = Nothing
			_LineUpID1_W = Nothing
			_LineUpID2_W = Nothing
			_Score1_W = Nothing
			_Score2_W = Nothing
			_Score3_W = Nothing
			_WinnerID_W = Nothing
			_GamePlayType_W = Nothing
			_MatchPlayEvents_W = Nothing
			_PlayerID11_W = Nothing
			_PlayerID12_W = Nothing
			_Events1_W = Nothing
			_ID1_W = Nothing
			_PlayerID21_W = Nothing
			_PlayerID22_W = Nothing
			_Events2_W = Nothing
			_ID2_W = Nothing
			_PlayerName11_W = Nothing
			_PlayerName12_W = Nothing
			_PlayerName21_W = Nothing
			_PlayerName22_W = Nothing
			_TournamentName_W = Nothing
			_HostCountry_W = Nothing
			_HostCity_W = Nothing
			_StartDate_W = Nothing
				' This also removes aggregates added through TearOff, which no slot tracks.
				Me._entity.Query.FlushAggregateParameters()

			End Sub
	
		Private _entity As BusinessEntity
    End Class	

    ''' <summary>
    ''' Aggregate is built on first read and reused until FlushData sets the field to Nothing.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New AggregateClause(Me)
            End If

            Return _aggregateClause
        End Get
    End Property

    Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' The view is only read through this class, so no insert command is built. Update and delete
	''' below return Nothing the same way.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Return Nothing
	End Function
	
	''' <summary>
	''' As with insert, no update command is built for the view.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Return Nothing
	End Function
	
	''' <summary>
	''' As with insert, no delete command is built for the view.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Return Nothing
	End Function

	''' <summary>
	''' Each property builds a new SQLiteParameter on every read, named after its column. The DbType
	''' matches the typed property of the same name: Int64 where the property goes through GetLong,
	''' String where it goes through GetString. Because every read returns a new object, two
	''' conditions on one column never share a parameter.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				' MatchID is bound as Int64 to match the Int64 MatchID property. A type change
				' must be made in both places together, or a filter binds a type the property does
				' not read.
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property GroupName As SQLiteParameter
			Get
				' GroupName and Stage are text columns, so a filter value on them is bound as a
				' String.
				Return New SQLiteParameter(ColumnNames.GroupName, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property Stage As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Stage, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property MatchNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchNo, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property CountryID1Score As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1Score, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property CountryID2Score As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2Score, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property WinCountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinCountryID, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayType As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayType, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property CountryName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property CountryCode1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode1, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property CountryName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property CountryCode2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode2, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property GameID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GameID, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property GameNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GameNo, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayEvents As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayEvents, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property LineUpID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.LineUpID1, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property LineUpID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.LineUpID2, DbType.Int64)
			 End Get
		End Property

		''' <summary>
		''' Score1, Score2 and Score3 are bound as String, unlike the Int64 CountryID1Score and
		''' CountryID2Score. A filter on them binds text, so the value given must be written the way
		''' the view returns it.
		''' </summary>
		Public Shared ReadOnly Property Score1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Score1, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property Score2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Score2, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property Score3 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Score3, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property WinnerID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinnerID, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property GamePlayType As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GamePlayType, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property MatchPlayEvents As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.MatchPlayEvents, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayerID11 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID11, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayerID12 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID12, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property Events1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events1, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID1, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayerID21 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID21, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayerID22 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID22, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property Events2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events2, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.Int64)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayerName11 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName11, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayerName12 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName12, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayerName21 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName21, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property PlayerName22 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName22, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property TournamentName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentName, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property HostCountry As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.HostCountry, DbType.String)
			 End Get
		End Property

		Public Shared ReadOnly Property HostCity As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.HostCity, DbType.String)
			 End Get
		End Property

		''' <summary>
		''' StartDate is a String here and in its typed property, not a date type. A filter on it
		''' binds text, so the value has to be in the same text form the view returns.
		''' </summary>
		Public Shared ReadOnly Property StartDate As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.StartDate, DbType.String)
			 End Get
		End Property


    End Class
	
	
	''' <summary>
	''' These are the column names exactly as the view exposes them. They key the typed accessors
	''' and name the SQL parameters used by Where and Aggregate.
	''' </summary>
	Public Class ColumnNames
		
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const GroupName As String = "GroupName"
		Public Const Stage As String = "Stage"
		Public Const MatchNo As String = "MatchNo"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryID1Score As String = "CountryID1Score"
		Public Const CountryID2Score As String = "CountryID2Score"
		Public Const WinCountryID As String = "WinCountryID"
		Public Const PlayType As String = "PlayType"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const GameID As String = "GameID"
		Public Const GameNo As String = "GameNo"
		Public Const PlayEvents As String = "PlayEvents"
		Public Const LineUpID1 As String = "LineUpID1"
		Public Const LineUpID2 As String = "LineUpID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinnerID As String = "WinnerID"
		Public Const GamePlayType As String = "GamePlayType"
		Public Const MatchPlayEvents As String = "MatchPlayEvents"
		Public Const PlayerID11 As String = "PlayerID11"
		Public Const PlayerID12 As String = "PlayerID12"
		Public Const Events1 As String = "Events1"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID21 As String = "PlayerID21"
		Public Const PlayerID22 As String = "PlayerID22"
		Public Const Events2 As String = "Events2"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName11 As String = "PlayerName11"
		Public Const PlayerName12 As String = "PlayerName12"
		Public Const PlayerName21 As String = "PlayerName21"
		Public Const PlayerName22 As String = "PlayerName22"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' ToPropertyName maps a view column name to its property name. The table is built on the
		''' first call and kept in the shared field for every later call. Lookup is by exact string:
		''' ToPropertyName("MatchID") returns "MatchID", while "matchid" or an unknown name returns
		''' Nothing. A Hashtable built with the default constructor compares string keys
		''' case-sensitively.
		''' </summary>
		Shared Function ToPropertyName(columnName As String) As String

			If ht Is Nothing Then
			
				ht = new Hashtable
								
				' Today every column name and property name is the same text, so this is an
				' identity map. It still has to list each column, because a column left out maps
				' to Nothing.
				ht(MatchID) = V_TeamMatchesMD.PropertyNames.MatchID
				ht(TournamentID) = V_TeamMatchesMD.PropertyNames.TournamentID
				ht(GroupName) = V_TeamMatchesMD.PropertyNames.GroupName
				ht(Stage) = V_TeamMatchesMD.PropertyNames.Stage
				ht(MatchNo) = V_TeamMatchesMD.PropertyNames.MatchNo
				ht(CountryID1) = V_TeamMatchesMD.PropertyNames.CountryID1
				ht(CountryID2) = V_TeamMatchesMD.PropertyNames.CountryID2
				ht(CountryID1Score) = V_TeamMatchesMD.PropertyNames.CountryID1Score
				ht(CountryID2Score) = V_TeamMatchesMD.PropertyNames.CountryID2Score
				ht(WinCountryID) = V_TeamMatchesMD.PropertyNames.WinCountryID
				ht(PlayType) = V_TeamMatchesMD.PropertyNames.PlayType
				ht(CountryName1) = V_TeamMatchesMD.PropertyNames.CountryName1
				ht(CountryCode1) = V_TeamMatchesMD.PropertyNames.CountryCode1
				ht(CountryName2) = V_TeamMatchesMD.PropertyNames.CountryName2
				ht(CountryCode2) = V_TeamMatchesMD.PropertyNames.CountryCode2
				ht(GameID) = V_TeamMatchesMD.PropertyNames.GameID
				ht(GameNo) = V_TeamMatchesMD.PropertyNames.GameNo
				ht(PlayEvents) = V_TeamMatchesMD.PropertyNames.PlayEvents
				ht(LineUpID1) = V_TeamMatchesMD.PropertyNames.LineUpID1
				ht(LineUpID2) = V_TeamMatchesMD.PropertyNames.LineUpID2
				ht(Score1) = V_TeamMatchesMD.PropertyNames.Score1
				ht(Score2) = V_TeamMatchesMD.PropertyNames.Score2
				ht(Score3) = V_TeamMatchesMD.PropertyNames.Score3
				ht(WinnerID) = V_TeamMatchesMD.PropertyNames.WinnerID
				ht(GamePlayType) = V_TeamMatchesMD.PropertyNames.GamePlayType
				ht(MatchPlayEvents) = V_TeamMatchesMD.PropertyNames.MatchPlayEvents
				ht(PlayerID11) = V_TeamMatchesMD.PropertyNames.PlayerID11
				ht(PlayerID12) = V_TeamMatchesMD.PropertyNames.PlayerID12
				ht(Events1) = V_TeamMatchesMD.PropertyNames.Events1
				ht(ID1) = V_TeamMatchesMD.PropertyNames.ID1
				ht(PlayerID21) = V_TeamMatchesMD.PropertyNames.PlayerID21
				ht(PlayerID22) = V_TeamMatchesMD.PropertyNames.PlayerID22
				ht(Events2) = V_TeamMatchesMD.PropertyNames.Events2
				ht(ID2) = V_TeamMatchesMD.PropertyNames.ID2
				ht(PlayerName11) = V_TeamMatchesMD.PropertyNames.PlayerName11
				ht(PlayerName12) = V_TeamMatchesMD.PropertyNames.PlayerName12
				ht(PlayerName21) = V_TeamMatchesMD.PropertyNames.PlayerName21
				ht(PlayerName22) = V_TeamMatchesMD.PropertyNames.PlayerName22
				ht(TournamentName) = V_TeamMatchesMD.PropertyNames.TournamentName
				ht(HostCountry) = V_TeamMatchesMD.PropertyNames.HostCountry
				ht(HostCity) = V_TeamMatchesMD.PropertyNames.HostCity
				ht(StartDate) = V_TeamMatchesMD.PropertyNames.StartDate

			End If
			
			' A missing key yields Nothing from the Hashtable indexer, and CType of Nothing to
			' String is Nothing, not an error. Callers get Nothing for a name they misspelled and
			' must check for it.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' This table is shared by all instances, built once on first use and never rebuilt.
		''' </summary>
		Shared ht As Hashtable
		
	End Class
	
	''' <summary>
	''' These are the names of the typed properties, currently equal to the column names.
	''' </summary>
	Public Class PropertyNames
		
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const GroupName As String = "GroupName"
		Public Const Stage As String = "Stage"
		Public Const MatchNo As String = "MatchNo"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryID1Score As String = "CountryID1Score"
		Public Const CountryID2Score As String = "CountryID2Score"
		Public Const WinCountryID As String = "WinCountryID"
		Public Const PlayType As String = "PlayType"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const GameID As String = "GameID"
		Public Const GameNo As String = "GameNo"
		Public Const PlayEvents As String = "PlayEvents"
		Public Const LineUpID1 As String = "LineUpID1"
		Public Const LineUpID2 As String = "LineUpID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinnerID As String = "WinnerID"
		Public Const GamePlayType As String = "GamePlayType"
		Public Const MatchPlayEvents As String = "MatchPlayEvents"
		Public Const PlayerID11 As String = "PlayerID11"
		Public Const PlayerID12 As String = "PlayerID12"
		Public Const Events1 As String = "Events1"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID21 As String = "PlayerID21"
		Public Const PlayerID22 As String = "PlayerID22"
		Public Const Events2 As String = "Events2"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName11 As String = "PlayerName11"
		Public Const PlayerName12 As String = "PlayerName12"
		Public Const PlayerName21 As String = "PlayerName21"
		Public Const PlayerName22 As String = "PlayerName22"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' ToColumnName is the reverse of ColumnNames.ToPropertyName, built on first call into its
		''' own shared table. Lookup is by exact match, and any name not listed returns Nothing,
		''' including any s_ name. Example: ToColumnName("MatchID") is "MatchID", and
		''' ToColumnName("s_MatchID") is Nothing.
		''' </summary>
		Shared Function ToColumnName(propertyName As String) as String

            If ht is nothing then
				
				ht = new Hashtable
				
				ht(MatchID) = V_TeamMatchesMD.ColumnNames.MatchID
				ht(TournamentID) = V_TeamMatchesMD.ColumnNames.TournamentID
				ht(GroupName) = V_TeamMatchesMD.ColumnNames.GroupName
				ht(Stage) = V_TeamMatchesMD.ColumnNames.Stage
				ht(MatchNo) = V_TeamMatchesMD.ColumnNames.MatchNo
				ht(CountryID1) = V_TeamMatchesMD.ColumnNames.CountryID1
				ht(CountryID2) = V_TeamMatchesMD.ColumnNames.CountryID2
				ht(CountryID1Score) = V_TeamMatchesMD.ColumnNames.CountryID1Score
				ht(CountryID2Score) = V_TeamMatchesMD.ColumnNames.CountryID2Score
				ht(WinCountryID) = V_TeamMatchesMD.ColumnNames.WinCountryID
				ht(PlayType) = V_TeamMatchesMD.ColumnNames.PlayType
				ht(CountryName1) = V_TeamMatchesMD.ColumnNames.CountryName1
				ht(CountryCode1) = V_TeamMatchesMD.ColumnNames.CountryCode1
				ht(CountryName2) = V_TeamMatchesMD.ColumnNames.CountryName2
				ht(CountryCode2) = V_TeamMatchesMD.ColumnNames.CountryCode2
				ht(GameID) = V_TeamMatchesMD.ColumnNames.GameID
				ht(GameNo) = V_TeamMatchesMD.ColumnNames.GameNo
				ht(PlayEvents) = V_TeamMatchesMD.ColumnNames.PlayEvents
				ht(LineUpID1) = V_TeamMatchesMD.ColumnNames.LineUpID1
				ht(LineUpID2) = V_TeamMatchesMD.ColumnNames.LineUpID2
				ht(Score1) = V_TeamMatchesMD.ColumnNames.Score1
				ht(Score2) = V_TeamMatchesMD.ColumnNames.Score2
				ht(Score3) = V_TeamMatchesMD.ColumnNames.Score3
				ht(WinnerID) = V_TeamMatchesMD.ColumnNames.WinnerID
				ht(GamePlayType) = V_TeamMatchesMD.ColumnNames.GamePlayType
				ht(MatchPlayEvents) = V_TeamMatchesMD.ColumnNames.MatchPlayEvents
				ht(PlayerID11) = V_TeamMatchesMD.ColumnNames.PlayerID11
				ht(PlayerID12) = V_TeamMatchesMD.ColumnNames.PlayerID12
				ht(Events1) = V_TeamMatchesMD.ColumnNames.Events1
				ht(ID1) = V_TeamMatchesMD.ColumnNames.ID1
				ht(PlayerID21) = V_TeamMatchesMD.ColumnNames.PlayerID21
				ht(PlayerID22) = V_TeamMatchesMD.ColumnNames.PlayerID22
				ht(Events2) = V_TeamMatchesMD.ColumnNames.Events2
				ht(ID2) = V_TeamMatchesMD.ColumnNames.ID2
				ht(PlayerName11) = V_TeamMatchesMD.ColumnNames.PlayerName11
				ht(PlayerName12) = V_TeamMatchesMD.ColumnNames.PlayerName12
				ht(PlayerName21) = V_TeamMatchesMD.ColumnNames.PlayerName21
				ht(PlayerName22) = V_TeamMatchesMD.ColumnNames.PlayerName22
				ht(TournamentName) = V_TeamMatchesMD.ColumnNames.TournamentName
				ht(HostCountry) = V_TeamMatchesMD.ColumnNames.HostCountry
				ht(HostCity) = V_TeamMatchesMD.ColumnNames.HostCity
				ht(StartDate) = V_TeamMatchesMD.ColumnNames.StartDate

			End If
			
			Return CType(ht(propertyName), String)
						
		End Function
		
		''' <summary>
		''' This table is separate from the one in ColumnNames, and the two have to be kept in step
		''' by hand.
		''' </summary>
		Shared ht As Hashtable

		
	End Class
	
	''' <summary>
	''' These are the names of the s_ properties, which get and set each column as text. They are
	''' not keys in either lookup table.
	''' </summary>
	Public Class StringPropertyNames
		
		Public Const MatchID As String = "s_MatchID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const GroupName As String = "s_GroupName"
		Public Const Stage As String = "s_Stage"
		Public Const MatchNo As String = "s_MatchNo"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryID1Score As String = "s_CountryID1Score"
		Public Const CountryID2Score As String = "s_CountryID2Score"
		Public Const WinCountryID As String = "s_WinCountryID"
		Public Const PlayType As String = "s_PlayType"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"
		Public Const GameID As String = "s_GameID"
		Public Const GameNo As String = "s_GameNo"
		Public Const PlayEvents As String = "s_PlayEvents"
		Public Const LineUpID1 As String = "s_LineUpID1"
		Public Const LineUpID2 As String = "s_LineUpID2"
		Public Const Score1 As String = "s_Score1"
		Public Const Score2 As String = "s_Score2"
		Public Const Score3 As String = "s_Score3"
		Public Const WinnerID As String = "s_WinnerID"
		Public Const GamePlayType As String = "s_GamePlayType"
		Public Const MatchPlayEvents As String = "s_MatchPlayEvents"
		Public Const PlayerID11 As String = "s_PlayerID11"
		Public Const PlayerID12 As String = "s_PlayerID12"
		Public Const Events1 As String = "s_Events1"
		Public Const ID1 As String = "s_ID1"
		Public Const PlayerID21 As String = "s_PlayerID21"
		Public Const PlayerID22 As String = "s_PlayerID22"
		Public Const Events2 As String = "s_Events2"
		Public Const ID2 As String = "s_ID2"
		Public Const PlayerName11 As String = "s_PlayerName11"
		Public Const PlayerName12 As String = "s_PlayerName12"
		Public Const PlayerName21 As String = "s_PlayerName21"
		Public Const PlayerName22 As String = "s_PlayerName22"
		Public Const TournamentName As String = "s_TournamentName"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		Public Const StartDate As String = "s_StartDate"

	End Class

    ''' <summary>
    ''' AddNew sets no values of its own and only calls the base.
    ''' </summary>
    Public Overrides Sub AddNew()
        MyBase.AddNew()
		

    End Sub

	''' <summary>
	''' FlushData drops both clause objects so the next read of Where or Aggregate starts with empty
	''' caches. Without this, the cached properties would keep handing out parameters built before
	''' the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		' FlushData drops both clauses before it calls the base, so a reference to Where or
		' Aggregate that a caller still holds points at a clause that the entity no longer
		' returns.
		Me._whereClause = Nothing
		' The aggregate clause is dropped the same way as the where clause, so the next Aggregate
		' read builds a clause whose 42 slots are all Nothing.
		Me._aggregateClause = Nothing
		
		' The base FlushData runs last, after both clause fields are already Nothing.
		MyBase.FlushData()

	End Sub		
	
	''' <summary>
	''' LoadAll runs the query with the where parameters it currently holds, joined by AND.
	''' Conditions added earlier and never flushed still apply. Call Where.WhereClauseReset first
	''' when every row of the view is wanted.
	''' </summary>
	Public Function LoadAll() As Boolean

		' The Boolean from Query.Load is returned unchanged. Every where parameter still in the
		' query takes part, including ones read but never given a value.
		Return MyBase.Query.Load("AND")
	
	End Function
	

	''' <summary>
	''' The typed accessors read and write the current row by column name. Int64 columns go through
	''' GetLong and SetLong, and text columns through GetString and SetString. The matching s_
	''' property below turns a null column into String.Empty.
	''' </summary>
	Public Overridable Property MatchID As Int64
		Get
			' The value is read through ColumnNames.MatchID. What GetLong gives for a null column
			' is up to the base, so use IsColumnNull or s_MatchID to tell null from a stored
			' number.
			Return MyBase.GetLong(ColumnNames.MatchID)
		End Get
		Set(Value As Int64)
			' The setter writes to the current row by column name through SetLong. The write goes
			' through no where or aggregate state, so it does not change the next load's filter.
			MyBase.SetLong(ColumnNames.MatchID, Value)
		End Set
	End Property

	Public Overridable Property TournamentID As Int64
		Get
			' TournamentID reads through GetLong, and this matches the Int64 binding in
			' Parameters.TournamentID, so filter values and read values share one type.
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property

	Public Overridable Property GroupName As String
		Get
			' GroupName reads through GetString, and this matches its String parameter.
			Return MyBase.GetString(ColumnNames.GroupName)
		End Get
		Set(Value As String)
			' SetString writes the text as given. Unlike s_GroupName, this setter has no branch
			' that turns String.Empty into null.
			MyBase.SetString(ColumnNames.GroupName, Value)
		End Set
	End Property

	Public Overridable Property Stage As String
		Get
			Return MyBase.GetString(ColumnNames.Stage)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.Stage, Value)
		End Set
	End Property

	Public Overridable Property MatchNo As Int64
		Get
			Return MyBase.GetLong(ColumnNames.MatchNo)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.MatchNo, Value)
		End Set
	End Property

	Public Overridable Property CountryID1 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.CountryID1)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.CountryID1, Value)
		End Set
	End Property

	Public Overridable Property CountryID2 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.CountryID2, Value)
		End Set
	End Property

	Public Overridable Property CountryID1Score As Int64
		Get
			' CountryID1Score reads as Int64, while Score1, Score2 and Score3 read as String. Code
			' that compares scores across these columns has to convert one side.
			Return MyBase.GetLong(ColumnNames.CountryID1Score)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.CountryID1Score, Value)
		End Set
	End Property

	Public Overridable Property CountryID2Score As Int64
		Get
			Return MyBase.GetLong(ColumnNames.CountryID2Score)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.CountryID2Score, Value)
		End Set
	End Property

	Public Overridable Property WinCountryID As Int64
		Get
			Return MyBase.GetLong(ColumnNames.WinCountryID)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.WinCountryID, Value)
		End Set
	End Property

	Public Overridable Property PlayType As String
		Get
			' PlayType reads as text through GetString. GamePlayType has its own property and
			' column.
			Return MyBase.GetString(ColumnNames.PlayType)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.PlayType, Value)
		End Set
	End Property

	Public Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.CountryName1, Value)
		End Set
	End Property

	Public Overridable Property CountryCode1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.CountryCode1, Value)
		End Set
	End Property

	Public Overridable Property CountryName2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.CountryName2, Value)
		End Set
	End Property

	Public Overridable Property CountryCode2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.CountryCode2, Value)
		End Set
	End Property

	Public Overridable Property GameID As Int64
		Get
			' GameID reads through GetLong, like GameNo. The two are separate columns that share a
			' type.
			Return MyBase.GetLong(ColumnNames.GameID)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.GameID, Value)
		End Set
	End Property

	Public Overridable Property GameNo As Int64
		Get
			Return MyBase.GetLong(ColumnNames.GameNo)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.GameNo, Value)
		End Set
	End Property

	Public Overridable Property PlayEvents As String
		Get
			Return MyBase.GetString(ColumnNames.PlayEvents)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.PlayEvents, Value)
		End Set
	End Property

	Public Overridable Property LineUpID1 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.LineUpID1)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.LineUpID1, Value)
		End Set
	End Property

	Public Overridable Property LineUpID2 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.LineUpID2)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.LineUpID2, Value)
		End Set
	End Property

	Public Overridable Property Score1 As String
		Get
			' Score1 reads as String, matching its String parameter. A caller that wants a number
			' must parse the text.
			Return MyBase.GetString(ColumnNames.Score1)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.Score1, Value)
		End Set
	End Property

	Public Overridable Property Score2 As String
		Get
			Return MyBase.GetString(ColumnNames.Score2)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.Score2, Value)
		End Set
	End Property

	Public Overridable Property Score3 As String
		Get
			Return MyBase.GetString(ColumnNames.Score3)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.Score3, Value)
		End Set
	End Property

	Public Overridable Property WinnerID As Int64
		Get
			' WinnerID reads as Int64, and it is a different column from WinCountryID.
			Return MyBase.GetLong(ColumnNames.WinnerID)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.WinnerID, Value)
		End Set
	End Property

	Public Overridable Property GamePlayType As String
		Get
			Return MyBase.GetString(ColumnNames.GamePlayType)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.GamePlayType, Value)
		End Set
	End Property

	Public Overridable Property MatchPlayEvents As String
		Get
			Return MyBase.GetString(ColumnNames.MatchPlayEvents)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.MatchPlayEvents, Value)
		End Set
	End Property

	Public Overridable Property PlayerID11 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID11)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.PlayerID11, Value)
		End Set
	End Property

	Public Overridable Property PlayerID12 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID12)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.PlayerID12, Value)
		End Set
	End Property

	Public Overridable Property Events1 As String
		Get
			Return MyBase.GetString(ColumnNames.Events1)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.Events1, Value)
		End Set
	End Property

	Public Overridable Property ID1 As Int64
		Get
			' ID1 reads through GetLong, matching its Int64 parameter.
			Return MyBase.GetLong(ColumnNames.ID1)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.ID1, Value)
		End Set
	End Property

	Public Overridable Property PlayerID21 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID21)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.PlayerID21, Value)
		End Set
	End Property

	Public Overridable Property PlayerID22 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID22)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.PlayerID22, Value)
		End Set
	End Property

	Public Overridable Property Events2 As String
		Get
			Return MyBase.GetString(ColumnNames.Events2)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.Events2, Value)
		End Set
	End Property

	Public Overridable Property ID2 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.ID2)
		End Get
		Set(Value As Int64)
			MyBase.SetLong(ColumnNames.ID2, Value)
		End Set
	End Property

	Public Overridable Property PlayerName11 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName11)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.PlayerName11, Value)
		End Set
	End Property

	Public Overridable Property PlayerName12 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName12)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.PlayerName12, Value)
		End Set
	End Property

	Public Overridable Property PlayerName21 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName21)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.PlayerName21, Value)
		End Set
	End Property

	Public Overridable Property PlayerName22 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName22)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.PlayerName22, Value)
		End Set
	End Property

	Public Overridable Property TournamentName As String
		Get
			Return MyBase.GetString(ColumnNames.TournamentName)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.TournamentName, Value)
		End Set
	End Property

	Public Overridable Property HostCountry As String
		Get
			Return MyBase.GetString(ColumnNames.HostCountry)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.HostCountry, Value)
		End Set
	End Property

	Public Overridable Property HostCity As String
		Get
			Return MyBase.GetString(ColumnNames.HostCity)
		End Get
		Set(Value As String)
			MyBase.SetString(ColumnNames.HostCity, Value)
		End Set
	End Property

	Public Overridable Property StartDate As String
		Get
			' StartDate reads through GetString. The value comes back as the text the view holds,
			' with no date conversion in this class.
			Return MyBase.GetString(ColumnNames.StartDate)
		End Get
		Set(Value As String)
			' Any text can be written here, because this property, unlike a date type, does
			' nothing to check the form of the value.
			MyBase.SetString(ColumnNames.StartDate, Value)
		End Set
	End Property


	''' <summary>
	''' s_MatchID is the text form of MatchID, with the empty string standing for null. The getter
	''' returns String.Empty for a null column. The setter turns String.Empty into a null column
	''' instead of parsing it.
	''' </summary>
	Public Overridable Property s_MatchID As String
		Get
			' The null check comes first, so GetLongAsString is called only when the column holds
			' a value.
			If Me.IsColumnNull(ColumnNames.MatchID) Then
				' Null comes back as String.Empty rather than Nothing.
				Return String.Empty
			Else
				' A non-null MatchID goes to GetLongAsString, which supplies the text form. A null
				' column never reaches that call.
				Return MyBase.GetLongAsString(ColumnNames.MatchID)
			End If
		End Get
		Set(Value As String)
            ' In VB the = operator on strings treats Nothing as equal to String.Empty. Assigning
            ' Nothing therefore also makes the column null and never reaches the numeric
            ' conversion below. The same holds for every s_ setter in this class.
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.MatchID)
            Else
				' Any other text goes to the base SetLongAsString, and the result is written
				' through the MatchID property. How text that is not a whole number is handled is
				' decided in SetLongAsString, not here.
				Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			Else
				' As for MatchID, the text form of TournamentID is produced only after the null
				' check has passed.
				Return MyBase.GetLongAsString(ColumnNames.TournamentID)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.TournamentID)
            Else
				' Example: s_TournamentID = "" makes the column null. s_TournamentID = "12" goes
				' to SetLongAsString, and its result is assigned through the TournamentID
				' property.
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' For text columns the empty-string rule loses a distinction. A column holding "" and a null
	''' column both read back as String.Empty. Writing "" sets the column null, so an empty string
	''' cannot be stored through this property.
	''' </summary>
	Public Overridable Property s_GroupName As String
		Get
			If Me.IsColumnNull(ColumnNames.GroupName) Then
				Return String.Empty
			Else
				' GetStringAsString is reached only for a non-null GroupName.
				Return MyBase.GetStringAsString(ColumnNames.GroupName)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.GroupName)
            Else
				' The value passes through SetStringAsString and is then assigned through
				' GroupName. Because the property is Overridable, an override in a derived class
				' also sees values set this way.
				Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Stage As String
		Get
			If Me.IsColumnNull(ColumnNames.Stage) Then
				Return String.Empty
			Else
				' Stage is already text, so the difference between s_Stage and Stage is the null
				' handling of the getter and setter.
				Return MyBase.GetStringAsString(ColumnNames.Stage)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.Stage)
            Else
				Me.Stage = MyBase.SetStringAsString(ColumnNames.Stage, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_MatchNo As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchNo) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MatchNo)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.MatchNo)
            Else
				' Only text other than String.Empty or Nothing reaches SetLongAsString. Whitespace
				' such as " " is not equal to String.Empty, so it takes this branch.
				Me.MatchNo = MyBase.SetLongAsString(ColumnNames.MatchNo, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID1)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.CountryID1)
            Else
				Me.CountryID1 = MyBase.SetLongAsString(ColumnNames.CountryID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID2)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.CountryID2)
            Else
				Me.CountryID2 = MyBase.SetLongAsString(ColumnNames.CountryID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID1Score As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID1Score) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID1Score)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.CountryID1Score)
            Else
				' The result is assigned through the Overridable CountryID1Score property, so an
				' override of that setter in a derived class also sees values set through the s_
				' form.
				Me.CountryID1Score = MyBase.SetLongAsString(ColumnNames.CountryID1Score, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryID2Score As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID2Score) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID2Score)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.CountryID2Score)
            Else
				Me.CountryID2Score = MyBase.SetLongAsString(ColumnNames.CountryID2Score, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_WinCountryID As String
		Get
			If Me.IsColumnNull(ColumnNames.WinCountryID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WinCountryID)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.WinCountryID)
            Else
				Me.WinCountryID = MyBase.SetLongAsString(ColumnNames.WinCountryID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayType As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayType) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayType)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayType)
            Else
				' Example: s_PlayType = "" makes the column null, and any non-empty text goes
				' through SetStringAsString and then the PlayType property.
				Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.CountryName1)
            Else
				Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.CountryCode1)
            Else
				Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.CountryName2)
            Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.CountryCode2)
            Else
				Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_GameID As String
		Get
			If Me.IsColumnNull(ColumnNames.GameID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.GameID)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.GameID)
            Else
				' GameID is an Int64 column, so this branch uses SetLongAsString. The text columns
				' use SetStringAsString.
				Me.GameID = MyBase.SetLongAsString(ColumnNames.GameID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_GameNo As String
		Get
			If Me.IsColumnNull(ColumnNames.GameNo) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.GameNo)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.GameNo)
            Else
				Me.GameNo = MyBase.SetLongAsString(ColumnNames.GameNo, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayEvents) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayEvents)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayEvents)
            Else
				Me.PlayEvents = MyBase.SetStringAsString(ColumnNames.PlayEvents, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_LineUpID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.LineUpID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.LineUpID1)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.LineUpID1)
            Else
				Me.LineUpID1 = MyBase.SetLongAsString(ColumnNames.LineUpID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_LineUpID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.LineUpID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.LineUpID2)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.LineUpID2)
            Else
				Me.LineUpID2 = MyBase.SetLongAsString(ColumnNames.LineUpID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Score1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Score1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Score1)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.Score1)
            Else
				' Score1 is a text column. Example: "0" is not equal to String.Empty, so it is
				' stored through the Score1 property and the column does not become null.
				Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Score2 As String
		Get
			If Me.IsColumnNull(ColumnNames.Score2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Score2)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.Score2)
            Else
				Me.Score2 = MyBase.SetStringAsString(ColumnNames.Score2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Score3 As String
		Get
			If Me.IsColumnNull(ColumnNames.Score3) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Score3)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.Score3)
            Else
				Me.Score3 = MyBase.SetStringAsString(ColumnNames.Score3, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_WinnerID As String
		Get
			If Me.IsColumnNull(ColumnNames.WinnerID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WinnerID)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.WinnerID)
            Else
				' WinnerID is written through its typed property after SetLongAsString. Assigning
				' String.Empty instead makes the column null.
				Me.WinnerID = MyBase.SetLongAsString(ColumnNames.WinnerID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_GamePlayType As String
		Get
			If Me.IsColumnNull(ColumnNames.GamePlayType) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.GamePlayType)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.GamePlayType)
            Else
				Me.GamePlayType = MyBase.SetStringAsString(ColumnNames.GamePlayType, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_MatchPlayEvents As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchPlayEvents) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.MatchPlayEvents)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.MatchPlayEvents)
            Else
				Me.MatchPlayEvents = MyBase.SetStringAsString(ColumnNames.MatchPlayEvents, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID11 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID11) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID11)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayerID11)
            Else
				Me.PlayerID11 = MyBase.SetLongAsString(ColumnNames.PlayerID11, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID12 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID12) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID12)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayerID12)
            Else
				Me.PlayerID12 = MyBase.SetLongAsString(ColumnNames.PlayerID12, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Events1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Events1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Events1)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.Events1)
            Else
				Me.Events1 = MyBase.SetStringAsString(ColumnNames.Events1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_ID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.ID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.ID1)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.ID1)
            Else
				' The ID1 setter follows the same rule as the other Int64 columns: empty or
				' Nothing makes the column null, and other text goes through SetLongAsString.
				Me.ID1 = MyBase.SetLongAsString(ColumnNames.ID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID21 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID21) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID21)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayerID21)
            Else
				Me.PlayerID21 = MyBase.SetLongAsString(ColumnNames.PlayerID21, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID22 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID22) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID22)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayerID22)
            Else
				Me.PlayerID22 = MyBase.SetLongAsString(ColumnNames.PlayerID22, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Events2 As String
		Get
			If Me.IsColumnNull(ColumnNames.Events2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Events2)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.Events2)
            Else
				Me.Events2 = MyBase.SetStringAsString(ColumnNames.Events2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_ID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.ID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.ID2)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.ID2)
            Else
				Me.ID2 = MyBase.SetLongAsString(ColumnNames.ID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName11 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName11) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName11)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayerName11)
            Else
				' PlayerName11 is text. As with GroupName, a name that is an empty string cannot
				' be stored through this setter, because it makes the column null.
				Me.PlayerName11 = MyBase.SetStringAsString(ColumnNames.PlayerName11, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName12 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName12) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName12)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayerName12)
            Else
				Me.PlayerName12 = MyBase.SetStringAsString(ColumnNames.PlayerName12, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName21 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName21) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName21)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayerName21)
            Else
				Me.PlayerName21 = MyBase.SetStringAsString(ColumnNames.PlayerName21, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName22 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName22) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName22)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.PlayerName22)
            Else
				Me.PlayerName22 = MyBase.SetStringAsString(ColumnNames.PlayerName22, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TournamentName As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentName) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.TournamentName)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.TournamentName)
            Else
				' TournamentName follows the text rule: a non-empty value goes through
				' SetStringAsString and the TournamentName property.
				Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_HostCountry As String
		Get
			If Me.IsColumnNull(ColumnNames.HostCountry) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.HostCountry)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.HostCountry)
            Else
				Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_HostCity As String
		Get
			If Me.IsColumnNull(ColumnNames.HostCity) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.HostCity)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.HostCity)
            Else
				Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' StartDate is already text, so s_StartDate differs from it only in null handling. Null reads
	''' as String.Empty, and both String.Empty and Nothing write null.
	''' </summary>
	Public Overridable Property s_StartDate As String
		Get
			If Me.IsColumnNull(ColumnNames.StartDate) Then
				Return String.Empty
			Else
				' GetStringAsString is reached only when StartDate is not null, so a null date
				' never comes back as anything but String.Empty.
				Return MyBase.GetStringAsString(ColumnNames.StartDate)
			End If
		End Get
		Set(Value As String)
            If String.Empty = value then
                Me.SetColumnNull(ColumnNames.StartDate)
            Else
				' Any non-empty text is stored through the StartDate property. Nothing here checks
				' that it has the same form as the dates already in the view.
				Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
			End If
		End Set
	End Property

End Class
