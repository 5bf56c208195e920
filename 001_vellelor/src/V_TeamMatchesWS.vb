Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Read-only entity over the view V_TeamMatchesWS. Every one of the 38 columns is exposed as
''' String. Filters go through Where, aggregates go through Aggregate, and rows are loaded with
''' LoadAll. A column added to the view needs an entry in each parallel list below: ColumnNames,
''' PropertyNames, StringPropertyNames, Parameters, both hashtables, both tear-off classes, the
''' cached properties, fields and reset lists of both clauses, and the typed and s_ properties.
''' Skipping one list leaves that column missing from the lookups or filters that use it.
''' </summary>
Public Class V_TeamMatchesWS
	Inherits SQLiteEntity

	''' <summary>
	''' QuerySource and MappingName both name the view. Renaming the view means changing both lines.
	''' </summary>
	Public Sub New()
		' Both assignments happen here in the constructor and nowhere else in this class, so every
		' instance carries the view name before any caller can reach Where, Aggregate or LoadAll.
		' The two values are written as separate literals rather than one shared constant, so
		' editing only one of them lets them drift apart.
		Me.QuerySource = "V_TeamMatchesWS"
		Me.MappingName = "V_TeamMatchesWS"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Filter conditions for this entity's query. The properties on this class cache one parameter
    ''' per column. TearOff gives uncached ones. Both add to the same query, so conditions from
    ''' either path are loaded together.
    ''' </summary>
    Public Class WhereClause

		''' <summary>
		''' The clause adds its parameters to this entity's query and keeps no list of conditions of
		''' its own.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			' The clause keeps this reference for its whole life and never replaces it, so every
			' parameter made through it, cached or torn off, lands in this one entity's Query.
			' Nothing is checked here: with Nothing passed in, the first property read would fail
			' with a NullReferenceException when it reaches _entity.Query, and WhereClauseReset
			' would fail the same way.
			Me._entity = entity
		End Sub

#Region "TearOff's"
		''' <summary>
		''' Builds where conditions without caching. Each property read makes a new parameter and
		''' adds it to the query. Use it when one column needs more than one condition.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				' In the shown code only the TearOff property of WhereClause creates this class,
				' and it passes Me, so _clause always points back at the clause that owns the
				' tear-off. The tear-off has no other field, which is why a single instance can
				' serve every column and every call.
				Me._clause = clause
			End Sub
		
	
			''' <summary>
			''' Each tear-off property follows the same three steps: build a WhereParameter from the
			''' column name, a fresh SQLiteParameter from Parameters and the Equal operand; add it
			''' to the entity's query; return it. The cached properties of WhereClause call straight
			''' into these getters, so this is the one place where a where condition for a column is
			''' created.
			''' </summary>
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' Every read of this property creates a new Equal condition on MatchID and
					' adds it to the entity's query at once. The parameter is returned so the
					' caller can set its value. Reading the property twice adds two conditions on
					' the same column.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					' The add happens inside the getter, before the caller has had any chance to
					' give a value. The order of use is therefore fixed: read the property, then
					' configure the object it returned. A condition that is never given a value is
					' still in the query when it loads.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Works like MatchID above. Because each read adds a fresh parameter, two reads
			''' followed by the values "A" and "B" put two Equal conditions on TournamentID into the
			''' query. Joined with the AND that LoadAll passes, no row can hold both values at once,
			''' so with Equal on both the load matches nothing.
			''' </summary>
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The column name and the parameter come from ColumnNames.GroupName and
			''' Parameters.GroupName. If either one were pointed at another column, the condition
			''' would test one column while binding a parameter named for another, and nothing here
			''' checks that the two agree.
			''' </summary>
			Public ReadOnly Property GroupName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.GroupName, Parameters.GroupName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Read this through TearOff only when a second condition on Stage is wanted. For a
			''' single condition, Where.Stage returns the same parameter on every read and so avoids
			''' stray duplicates in the query.
			''' </summary>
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

			''' <summary>
			''' Because LoadAll joins conditions with AND, setting CountryID1 to "X" and CountryID2
			''' to "X" finds rows where the same value sits in both columns. It does not find rows
			''' where the value sits in either one.
			''' </summary>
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

			''' <summary>
			''' The parameter is bound as DbType.String, so the value given to this condition should
			''' be written the way the view's column holds the score as text.
			''' </summary>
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

			''' <summary>
			''' A condition on WinCountryID tests only that column and never looks at CountryID1 or
			''' CountryID2. Finding rows where one value is both WinCountryID and CountryID1 takes
			''' two conditions, which LoadAll joins with AND.
			''' </summary>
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

			''' <summary>
			''' Equal compares against the whole stored value, so a condition on CountryName1
			''' holding only part of a name does not match a row that holds the full name.
			''' </summary>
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

			''' <summary>
			''' GameNo and MatchNo are different columns. A condition on one leaves the other
			''' unfiltered, so a row with the requested GameNo matches whatever its MatchNo holds
			''' unless a MatchNo condition is added as well.
			''' </summary>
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

			''' <summary>
			''' Score1, Score2 and Score3 each get their own condition. Filtering on all three takes
			''' three reads, one per property, and all three end up in the same query.
			''' </summary>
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

			''' <summary>
			''' WinnerID is a separate column from WinCountryID and has its own parameter, so a
			''' condition here says nothing about WinCountryID.
			''' </summary>
			Public ReadOnly Property WinnerID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinnerID, Parameters.WinnerID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' GamePlayType and PlayType are separate columns with separate parameters. A condition
			''' built here tests only GamePlayType, whatever PlayType holds.
			''' </summary>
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

			Public ReadOnly Property PlayerID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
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

			''' <summary>
			''' A name condition added here is one more AND term under LoadAll. Combined with a
			''' PlayerName2 condition, a row needs both names in their given slots, so swapping
			''' which name is given as 1 and which as 2 changes the result.
			''' </summary>
			Public ReadOnly Property PlayerName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2, WhereParameter.Operand.Equal)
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

			''' <summary>
			''' Nothing in this class trims or changes the case of the value given to this
			''' condition. Whether a difference in case or spacing between the given value and the
			''' stored value still matches is decided by the database comparison, not here.
			''' </summary>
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

			''' <summary>
			''' This builds one equality condition per read on a parameter bound as text. A range
			''' between two dates is not something this property produces on its own.
			''' </summary>
			Public ReadOnly Property StartDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' The tear-off reaches the private _entity field of the clause it belongs to. This
			''' works because a nested class may read the private members of its containing class.
			''' </summary>
			Private _clause as WhereClause
		End Class

#End Region	

		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				' The first read adds an Equal condition on MatchID to the query through TearOff,
				' and later reads return that same parameter without adding another. Setting its
				' value again changes the one condition rather than adding a second. Merely
				' reading this property leaves the condition in the query, even if no value is
				' ever set, until WhereClauseReset runs.
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' Uses the same lazy pattern as MatchID. The cache and TearOff share one query: reading
		''' Where.TournamentID and then Where.TearOff.TournamentID leaves two conditions in the
		''' query, while _TournamentID_W still points only at the first.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					' TearOff is itself created lazily, so the first cached read of any column
					' also builds the single tear-off instance for this clause.
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		''' <summary>
		''' FlushData on the entity only drops the entity's reference to this clause. A caller that
		''' kept the old clause object still finds _GroupName_W set and gets the old parameter back;
		''' only WhereClauseReset sets the field back to Nothing.
		''' </summary>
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

		''' <summary>
		''' The cached field belongs to this clause instance, not to the entity. A second
		''' WhereClause built on the same entity through the public constructor has its own fields,
		''' all Nothing, and adds its own condition on its first read, although both clauses feed
		''' one query.
		''' </summary>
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

		''' <summary>
		''' Each column keeps its own cache. Reading Where.CountryID1 and Where.CountryID2 adds two
		''' separate conditions, one per field, and reading one never adds or returns the other.
		''' </summary>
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

		''' <summary>
		''' A cached field is set back to Nothing only in WhereClauseReset. Once set, it stays for
		''' the life of the clause or until that reset.
		''' </summary>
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

		''' <summary>
		''' Neither this getter nor the tear-off checks whether a value was ever given. The cached
		''' field becomes non-Nothing on the first read regardless.
		''' </summary>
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

		''' <summary>
		''' The first read of Where.Score2 after WhereClauseReset adds a new condition even if the
		''' previous one held the same value, because the reset set _Score2_W back to Nothing.
		''' </summary>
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

		Public ReadOnly Property PlayerID1() As WhereParameter 
			Get
				If _PlayerID1_W Is Nothing Then
					_PlayerID1_W = TearOff.PlayerID1
				End If
				Return _PlayerID1_W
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

		Public ReadOnly Property PlayerID2() As WhereParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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

		Public ReadOnly Property PlayerName1() As WhereParameter 
			Get
				If _PlayerName1_W Is Nothing Then
					_PlayerName1_W = TearOff.PlayerName1
				End If
				Return _PlayerName1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As WhereParameter 
			Get
				If _PlayerName2_W Is Nothing Then
					_PlayerName2_W = TearOff.PlayerName2
				End If
				Return _PlayerName2_W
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

		''' <summary>
		''' StartDate is the last of the cached properties. They follow the same order as
		''' ColumnNames, so the parallel lists can be compared entry by entry when a column is
		''' added.
		''' </summary>
		Public ReadOnly Property StartDate() As WhereParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

	''' <summary>
	''' Nothing here means that no condition on the column has been added through the cached
	''' properties since the clause was created or last reset.
	''' </summary>
	Private _MatchID_W As WhereParameter = Nothing
	''' <summary>
	''' Each field is private to WhereClause. AggregateClause declares fields with the same names,
	''' but they belong to a different nested class, so the two caches never share state.
	''' </summary>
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
	Private _PlayerID1_W As WhereParameter = Nothing
	Private _Events1_W As WhereParameter = Nothing
	Private _ID1_W As WhereParameter = Nothing
	Private _PlayerID2_W As WhereParameter = Nothing
	Private _Events2_W As WhereParameter = Nothing
	Private _ID2_W As WhereParameter = Nothing
	Private _PlayerName1_W As WhereParameter = Nothing
	Private _PlayerName2_W As WhereParameter = Nothing
	Private _TournamentName_W As WhereParameter = Nothing
	Private _HostCountry_W As WhereParameter = Nothing
	Private _HostCity_W As WhereParameter = Nothing
	Private _StartDate_W As WhereParameter = Nothing

		''' <summary>
		''' Use this to start a new set of filters on the same entity without building a new clause.
		''' </summary>
		Public Sub WhereClauseReset()

		' Every cached field in this clause must be cleared here. When a column is added to the
		' class, its field belongs in this list too, or its property keeps returning the flushed
		' parameter.
		_MatchID_W = Nothing
		' Conditions added through TearOff have no cached field to clear. Whether they leave the
		' query depends only on what FlushWhereParameters removes.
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
		_PlayerID1_W = Nothing
		_Events1_W = Nothing
		_ID1_W = Nothing
		_PlayerID2_W = Nothing
		_Events2_W = Nothing
		_ID2_W = Nothing
		_PlayerName1_W = Nothing
		_PlayerName2_W = Nothing
		_TournamentName_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		_StartDate_W = Nothing
			' Clearing the cached fields and flushing the query have to go together. Without the
			' flush, the old conditions stay in the query. Without clearing the fields, the
			' properties above would keep returning parameters that are no longer in the query,
			' and values set on them would have no effect.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' Assigned only in the constructor. The tear-off reads it through _clause on every call
		''' rather than keeping its own copy, so conditions from either path always reach this
		''' entity's query.
		''' </summary>
		Private _entity As BusinessEntity

		''' <summary>
		''' Public, so callers reach it as Where.TearOff followed by a column name. The cached
		''' properties of this clause also go through it, which keeps one code path for creating and
		''' adding where parameters.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				' The tear-off holds only a reference back to this clause, so a single instance
				' serves every call.
				If _tearOff Is Nothing Then
					' The tear-off is given Me, so it reaches _entity through this clause on each
					' call. Reading TearOff before any cached property returns the same instance
					' that the cached properties will later use.
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' WhereClauseReset leaves this field alone. The tear-off holds no per-condition state, so
		''' a reset has nothing in it to clear.
		''' </summary>
		Private _tearOff As TearOffWhereParameter

	End Class	' End of WhereClause

#End Region	' End of Where Clause

#Region "Aggregate Clause"
	''' <summary>
	''' Aggregate parameters for this entity's query. The cached properties give one parameter per
	''' column, and TearOff gives a new one on each read. Both add to the same query.
	''' </summary>
	Public Class AggregateClause

		''' <summary>
		''' The clause adds its parameters to this entity's query and keeps no list of its own.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			' Like the where clause, this holds only the entity reference and its cached fields.
			' The aggregate list itself lives in the entity's Query, so two AggregateClause
			' objects on one entity both add to that one list.
			Me._entity = entity
		End Sub
	
#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Builds aggregate parameters without caching. Every property read adds another aggregate
		''' to the query.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				' Set once. In the shown code only TearOff of AggregateClause creates this class,
				' and it passes Me, so the back-reference always leads to the owning clause.
				Me._clause = clause
			End Sub
		
	
			''' <summary>
			''' Unlike the where tear-off, AggregateParameter is built from just the column name and
			''' a fresh parameter, with no operand argument. The constructor call fixes only the
			''' column and the parameter.
			''' </summary>
			Public ReadOnly Property MatchID() As AggregateParameter
				Get
					' Every read creates a new aggregate parameter on MatchID and adds it to the
					' query at once. Two reads add two aggregates on the same column.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
					' The aggregate is added before it is returned, so the same rule as for where
					' conditions holds: read the property first, then configure the object it
					' returns. An aggregate that is never configured still sits in the query.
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

			''' <summary>
			''' Each read adds one more aggregate. Reading this property inside a loop that runs 3
			''' times adds 3 aggregates on CountryID1Score to the query.
			''' </summary>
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

			''' <summary>
			''' Two different aggregates over Score1 need two reads here, or one cached read plus
			''' one read here. The cached Aggregate.Score1 alone can never produce a second.
			''' </summary>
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

			Public ReadOnly Property PlayerID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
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

			Public ReadOnly Property PlayerID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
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

			Public ReadOnly Property PlayerName1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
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

			''' <summary>
			''' StartDate is the last tear-off property. A column added to the view needs a matching
			''' property here and in the where tear-off, each pointing at the same ColumnNames and
			''' Parameters entries.
			''' </summary>
			Public ReadOnly Property StartDate() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Reached through the private _entity field of the aggregate clause, which a nested
			''' class is allowed to read.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	

		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
				' The first read adds an aggregate on MatchID to the query, and later reads return
				' that same parameter. This path therefore gives one aggregate per column. A
				' second aggregate on the same column has to come from TearOff.
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' Uses the same lazy pattern as MatchID. The field keeps the first aggregate until
		''' AggregateClauseReset clears it. FlushData only drops the entity's reference to this
		''' clause, so a caller that kept the clause object still gets the old cached parameter from
		''' it.
		''' </summary>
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

		''' <summary>
		''' Reading Aggregate after FlushData yields a new clause whose fields are all Nothing, so
		''' its first CountryID1 read adds a new aggregate to the query.
		''' </summary>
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

		Public ReadOnly Property PlayerID1() As AggregateParameter 
			Get
				If _PlayerID1_W Is Nothing Then
					_PlayerID1_W = TearOff.PlayerID1
				End If
				Return _PlayerID1_W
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

		Public ReadOnly Property PlayerID2() As AggregateParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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

		Public ReadOnly Property PlayerName1() As AggregateParameter 
			Get
				If _PlayerName1_W Is Nothing Then
					_PlayerName1_W = TearOff.PlayerName1
				End If
				Return _PlayerName1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2() As AggregateParameter 
			Get
				If _PlayerName2_W Is Nothing Then
					_PlayerName2_W = TearOff.PlayerName2
				End If
				Return _PlayerName2_W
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
		''' Nothing here means that no aggregate on the column has been added through the cached
		''' properties since creation or the last reset.
		''' </summary>
		Private _MatchID_W As AggregateParameter = Nothing
		''' <summary>
		''' There is one field per cached aggregate property, paired by column name. A property that
		''' read another column's field would return the wrong aggregate without any compile error,
		''' so the pairing has to be checked by eye.
		''' </summary>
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
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _Events1_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _Events2_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing
		Private _TournamentName_W As AggregateParameter = Nothing
		Private _HostCountry_W As AggregateParameter = Nothing
		Private _HostCity_W As AggregateParameter = Nothing
		Private _StartDate_W As AggregateParameter = Nothing

		''' <summary>
		''' Use this to clear all aggregates before building a different set on the same entity.
		''' </summary>
		Public Sub AggregateClauseReset()

		' Every cached aggregate field must be cleared here. A field left out would make its
		' property return a parameter that the flush below has removed from the query.
		_MatchID_W = Nothing
		' Aggregates added through TearOff have no field here. Whether they leave the query
		' depends only on what FlushAggregateParameters removes.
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
		_PlayerID1_W = Nothing
		_Events1_W = Nothing
		_ID1_W = Nothing
		_PlayerID2_W = Nothing
		_Events2_W = Nothing
		_ID2_W = Nothing
		_PlayerName1_W = Nothing
		_PlayerName2_W = Nothing
		_TournamentName_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		_StartDate_W = Nothing
			' As with WhereClauseReset, clearing the fields and flushing the aggregate parameters
			' go together. Either step alone leaves the cached properties and the query out of
			' step.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Assigned only in the constructor. The tear-off reads it through _clause on every call,
		''' so aggregates from either path always reach this entity's query.
		''' </summary>
		Private _entity As BusinessEntity

		''' <summary>
		''' Public like the where TearOff, and used by every cached property in this clause, so it
		''' is the single path by which aggregate parameters are created and added.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				' One tear-off per clause is enough, because it holds only the back-reference.
				If _tearOff Is Nothing Then
					' Built on first need. Reading TearOff before any cached property returns the
					' same instance that the cached properties will later use.
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' AggregateClauseReset leaves this field untouched, since the tear-off has no
		''' per-aggregate state to clear.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter

	End Class	' End of AggregateClause

#End Region	' End of Aggregate Clause

	''' <summary>
	''' The view has no insert command, so a row added here exists only in memory as far as this
	''' class goes.
	''' </summary>
	Public Overrides Sub AddNew()
		' Only forwards to SQLiteEntity, with no extra setup for a new row here. Its columns hold
		' whatever the base leaves in them until they are set through the typed or s_ properties.
		MyBase.AddNew()
	End Sub

	Public Overrides Sub FlushData()
		' Dropping both clause objects discards their cached parameter fields. The next read of
		' Where or Aggregate builds a fresh clause, whose cached properties add their condition to
		' the query again instead of returning a parameter from before the flush.
		Me._whereClause = nothing
		' A caller that kept the old AggregateClause still holds its cached fields. Reading them
		' returns the old parameters, because only this entity's reference is dropped.
		Me._aggregateClause = nothing
		' The base call runs last. The next read of Where or Aggregate builds new clauses against
		' whatever state the base leaves behind.
		MyBase.FlushData()
	End Sub
	
	''' <summary>
	''' Takes no arguments, so the only filters are those already added to the query, through Where,
	''' its TearOff or other calls. With none added, this class applies no where condition to the
	''' load.
	''' </summary>
	Public Function LoadAll() As Boolean
		' AND is passed as the conjunction, so every where condition added through Where must hold
		' for a row to be loaded. The Boolean result is the one returned by the base Load.
		Return MyBase.Query.Load("AND")
	End Function


		''' <summary>
		''' Typed access to the MatchID column as a String. How a null column reads here is left to
		''' GetString. Use s_MatchID when String.Empty is wanted for null.
		''' </summary>
		Public Overridable Property MatchID As String
			Get
				' GetString looks the column up by the ColumnNames constant. A mismatch between
				' that constant and the view's column name therefore shows up only when this
				' getter runs, not at compile time.
				Return MyBase.GetString(ColumnNames.MatchID)
			End Get
			Set(ByVal Value As String)
				' value here and the parameter Value are the same identifier, because VB names are
				' not case-sensitive. Unlike s_MatchID, the setter writes straight through
				' SetString with no null or empty check, so an empty string is passed on as given.
				MyBase.SetString(ColumnNames.MatchID, value)
			End Set
		End Property

		Public Overridable Property TournamentID As String
			Get
				' All typed getters share this one-line shape and differ only in the column
				' constant. A property that reads the wrong column still compiles, so such a
				' mistake has to be caught by comparing names.
				Return MyBase.GetString(ColumnNames.TournamentID)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.TournamentID, value)
			End Set
		End Property

		Public Overridable Property GroupName As String
			Get
				Return MyBase.GetString(ColumnNames.GroupName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.GroupName, value)
			End Set
		End Property

		Public Overridable Property Stage As String
			Get
				Return MyBase.GetString(ColumnNames.Stage)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Stage, value)
			End Set
		End Property

		Public Overridable Property MatchNo As String
			Get
				' The return type is String whatever the column holds in the view, so callers that
				' need a number parse the result themselves. A stored 12 comes back here as the
				' text "12".
				Return MyBase.GetString(ColumnNames.MatchNo)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.MatchNo, value)
			End Set
		End Property

		Public Overridable Property CountryID1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID1, value)
			End Set
		End Property

		Public Overridable Property CountryID2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID2, value)
			End Set
		End Property

		''' <summary>
		''' CountryID1Score is text, not a number. Totals or comparisons of scores need the value
		''' parsed first. For example, "3" + "2" concatenates to "32" rather than adding to 5.
		''' </summary>
		Public Overridable Property CountryID1Score As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID1Score)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID1Score, value)
			End Set
		End Property

		Public Overridable Property CountryID2Score As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID2Score)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID2Score, value)
			End Set
		End Property

		Public Overridable Property WinCountryID As String
			Get
				' Comparing this value with CountryID1 or CountryID2 is a String comparison, in
				' which "7" and "07" are unequal even though both parse as 7.
				Return MyBase.GetString(ColumnNames.WinCountryID)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.WinCountryID, value)
			End Set
		End Property

		Public Overridable Property PlayType As String
			Get
				Return MyBase.GetString(ColumnNames.PlayType)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayType, value)
			End Set
		End Property

		Public Overridable Property CountryName1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryName1, value)
			End Set
		End Property

		Public Overridable Property CountryCode1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode1, value)
			End Set
		End Property

		Public Overridable Property CountryName2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName2)
			End Get
			Set(ByVal Value As String)
				' SetString is called on every assignment, even when the new value equals the old
				' one, because this class does not compare before writing.
				MyBase.SetString(ColumnNames.CountryName2, value)
			End Set
		End Property

		Public Overridable Property CountryCode2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode2, value)
			End Set
		End Property

		Public Overridable Property GameID As String
			Get
				Return MyBase.GetString(ColumnNames.GameID)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.GameID, value)
			End Set
		End Property

		Public Overridable Property GameNo As String
			Get
				Return MyBase.GetString(ColumnNames.GameNo)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.GameNo, value)
			End Set
		End Property

		Public Overridable Property PlayEvents As String
			Get
				Return MyBase.GetString(ColumnNames.PlayEvents)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayEvents, value)
			End Set
		End Property

		Public Overridable Property LineUpID1 As String
			Get
				Return MyBase.GetString(ColumnNames.LineUpID1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.LineUpID1, value)
			End Set
		End Property

		Public Overridable Property LineUpID2 As String
			Get
				Return MyBase.GetString(ColumnNames.LineUpID2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.LineUpID2, value)
			End Set
		End Property

		''' <summary>
		''' Score1 to Score3 are read as strings like every column here. Numeric order needs a parse
		''' first, because compared as text "10" sorts before "9".
		''' </summary>
		Public Overridable Property Score1 As String
			Get
				Return MyBase.GetString(ColumnNames.Score1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score1, value)
			End Set
		End Property

		Public Overridable Property Score2 As String
			Get
				Return MyBase.GetString(ColumnNames.Score2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score2, value)
			End Set
		End Property

		Public Overridable Property Score3 As String
			Get
				Return MyBase.GetString(ColumnNames.Score3)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score3, value)
			End Set
		End Property

		Public Overridable Property WinnerID As String
			Get
				' Returned as text like every other column, with no lookup into any other entity;
				' the value is the raw column content as GetString yields it.
				Return MyBase.GetString(ColumnNames.WinnerID)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.WinnerID, value)
			End Set
		End Property

		Public Overridable Property GamePlayType As String
			Get
				Return MyBase.GetString(ColumnNames.GamePlayType)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.GamePlayType, value)
			End Set
		End Property

		Public Overridable Property MatchPlayEvents As String
			Get
				Return MyBase.GetString(ColumnNames.MatchPlayEvents)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.MatchPlayEvents, value)
			End Set
		End Property

		Public Overridable Property PlayerID1 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerID1, value)
			End Set
		End Property

		Public Overridable Property Events1 As String
			Get
				Return MyBase.GetString(ColumnNames.Events1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Events1, value)
			End Set
		End Property

		Public Overridable Property ID1 As String
			Get
				Return MyBase.GetString(ColumnNames.ID1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.ID1, value)
			End Set
		End Property

		Public Overridable Property PlayerID2 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerID2, value)
			End Set
		End Property

		Public Overridable Property Events2 As String
			Get
				Return MyBase.GetString(ColumnNames.Events2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Events2, value)
			End Set
		End Property

		Public Overridable Property ID2 As String
			Get
				Return MyBase.GetString(ColumnNames.ID2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.ID2, value)
			End Set
		End Property

		Public Overridable Property PlayerName1 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName1, value)
			End Set
		End Property

		Public Overridable Property PlayerName2 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName2, value)
			End Set
		End Property

		Public Overridable Property TournamentName As String
			Get
				Return MyBase.GetString(ColumnNames.TournamentName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.TournamentName, value)
			End Set
		End Property

		Public Overridable Property HostCountry As String
			Get
				Return MyBase.GetString(ColumnNames.HostCountry)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.HostCountry, value)
			End Set
		End Property

		Public Overridable Property HostCity As String
			Get
				Return MyBase.GetString(ColumnNames.HostCity)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.HostCity, value)
			End Set
		End Property

		Public Overridable Property StartDate As String
			Get
				' StartDate is read as a String, not a DateTime. Any date arithmetic needs the
				' text parsed in the form the view returns.
				Return MyBase.GetString(ColumnNames.StartDate)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.StartDate, value)
			End Set
		End Property


	#Region "String Properties"

		''' <summary>
		''' Text access to MatchID that treats a null column and an empty string alike, in both
		''' directions.
		''' </summary>
		Public Overridable Property s_MatchID As String
			Get
				' The null check comes first, so a null column reads as String.Empty and never
				' reaches GetStringAsString.
				If Me.IsColumnNull(ColumnNames.MatchID) Then
					' The null branch always yields String.Empty, never Nothing, whatever
					' GetStringAsString would make of the column.
					Return String.Empty
				Else
					' This branch runs only for a non-null column. What text it yields for the
					' stored value is decided by GetStringAsString.
					Return MyBase.GetStringAsString(ColumnNames.MatchID)
				End If
			End Get
			Set(ByVal Value As String)
				' VB's = operator on strings treats Nothing as equal to String.Empty, so both ""
				' and Nothing store a null column. A column therefore cannot be given an empty
				' string through this property. A value that was stored as null or as empty reads
				' back as String.Empty either way.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MatchID)
				Else
					' Non-empty values are passed to SetStringAsString, and its result goes
					' through the Overridable MatchID setter. An override of MatchID therefore
					' also sees writes made through s_MatchID.
					Me.MatchID = MyBase.SetStringAsString(ColumnNames.MatchID, value)
				End If
			End Set
		End Property

		Public Overridable Property s_TournamentID As String
			Get
				' Same shape as s_MatchID. Only the column constant and the typed property called
				' in the setter change from one s_ property to the next.
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.TournamentID)
				End If
			End Get
			Set(ByVal Value As String)
				' Some worked cases: "" and Nothing both take the null branch. " " (one space) is
				' not equal to String.Empty, so it takes the other branch and is stored through
				' SetStringAsString. "0" is likewise stored and never treated as empty.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					' The write takes two steps: SetStringAsString first, then the TournamentID
					' setter with its result, which calls SetString. A subclass that overrides
					' TournamentID sees the value only after SetStringAsString has handled it.
					Me.TournamentID = MyBase.SetStringAsString(ColumnNames.TournamentID, value)
				End If
			End Set
		End Property

		Public Overridable Property s_GroupName As String
			Get
				If Me.IsColumnNull(ColumnNames.GroupName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.GroupName)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.GroupName)
				Else
					Me.GroupName = MyBase.SetStringAsString(ColumnNames.GroupName, value)
				End If
			End Set
		End Property

		Public Overridable Property s_Stage As String
			Get
				If Me.IsColumnNull(ColumnNames.Stage) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Stage)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Stage)
				Else
					Me.Stage = MyBase.SetStringAsString(ColumnNames.Stage, value)
				End If
			End Set
		End Property

		Public Overridable Property s_MatchNo As String
			Get
				If Me.IsColumnNull(ColumnNames.MatchNo) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.MatchNo)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MatchNo)
				Else
					Me.MatchNo = MyBase.SetStringAsString(ColumnNames.MatchNo, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					' The null branch calls SetColumnNull directly and skips the CountryID1
					' property. An override of CountryID1 is therefore not called when
					' s_CountryID1 clears the column, only when it stores a non-empty value.
					Me.SetColumnNull(ColumnNames.CountryID1)
				Else
					Me.CountryID1 = MyBase.SetStringAsString(ColumnNames.CountryID1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID2)
				Else
					Me.CountryID2 = MyBase.SetStringAsString(ColumnNames.CountryID2, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID1Score As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1Score) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID1Score)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID1Score)
				Else
					' A score written as "0" takes the non-empty branch, so a zero score is stored
					' as text, not as null. Only "" or Nothing clears CountryID1Score.
					Me.CountryID1Score = MyBase.SetStringAsString(ColumnNames.CountryID1Score, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID2Score As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID2Score) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID2Score)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID2Score)
				Else
					Me.CountryID2Score = MyBase.SetStringAsString(ColumnNames.CountryID2Score, value)
				End If
			End Set
		End Property

		Public Overridable Property s_WinCountryID As String
			Get
				If Me.IsColumnNull(ColumnNames.WinCountryID) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.WinCountryID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.WinCountryID)
				Else
					Me.WinCountryID = MyBase.SetStringAsString(ColumnNames.WinCountryID, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayType)
				Else
					Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName1)
				Else
					Me.CountryName1 = MyBase.SetStringAsString(ColumnNames.CountryName1, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode1)
				Else
					Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName2)
				Else
					Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode2)
				Else
					Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, value)
				End If
			End Set
		End Property

		Public Overridable Property s_GameID As String
			Get
				If Me.IsColumnNull(ColumnNames.GameID) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.GameID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.GameID)
				Else
					' Trace for s_GameID = "42": the If finds "42" not equal to String.Empty,
					' SetStringAsString is called with the column name and "42", and its return
					' value is assigned to GameID, which passes it to SetString.
					Me.GameID = MyBase.SetStringAsString(ColumnNames.GameID, value)
				End If
			End Set
		End Property

		Public Overridable Property s_GameNo As String
			Get
				If Me.IsColumnNull(ColumnNames.GameNo) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.GameNo)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.GameNo)
				Else
					Me.GameNo = MyBase.SetStringAsString(ColumnNames.GameNo, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayEvents)
				Else
					Me.PlayEvents = MyBase.SetStringAsString(ColumnNames.PlayEvents, value)
				End If
			End Set
		End Property

		Public Overridable Property s_LineUpID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.LineUpID1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.LineUpID1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.LineUpID1)
				Else
					Me.LineUpID1 = MyBase.SetStringAsString(ColumnNames.LineUpID1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_LineUpID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.LineUpID2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.LineUpID2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.LineUpID2)
				Else
					Me.LineUpID2 = MyBase.SetStringAsString(ColumnNames.LineUpID2, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score1)
				Else
					' Reading back: after s_Score1 = "" the getter finds the column null and
					' returns String.Empty. After s_Score1 = "5" it returns whatever
					' GetStringAsString yields for that stored value.
					Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score2)
				Else
					Me.Score2 = MyBase.SetStringAsString(ColumnNames.Score2, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score3)
				Else
					Me.Score3 = MyBase.SetStringAsString(ColumnNames.Score3, value)
				End If
			End Set
		End Property

		Public Overridable Property s_WinnerID As String
			Get
				If Me.IsColumnNull(ColumnNames.WinnerID) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.WinnerID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.WinnerID)
				Else
					Me.WinnerID = MyBase.SetStringAsString(ColumnNames.WinnerID, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.GamePlayType)
				Else
					Me.GamePlayType = MyBase.SetStringAsString(ColumnNames.GamePlayType, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MatchPlayEvents)
				Else
					Me.MatchPlayEvents = MyBase.SetStringAsString(ColumnNames.MatchPlayEvents, value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerID1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID1)
				Else
					Me.PlayerID1 = MyBase.SetStringAsString(ColumnNames.PlayerID1, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Events1)
				Else
					Me.Events1 = MyBase.SetStringAsString(ColumnNames.Events1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_ID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.ID1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.ID1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.ID1)
				Else
					Me.ID1 = MyBase.SetStringAsString(ColumnNames.ID1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerID2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID2)
				Else
					Me.PlayerID2 = MyBase.SetStringAsString(ColumnNames.PlayerID2, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Events2)
				Else
					Me.Events2 = MyBase.SetStringAsString(ColumnNames.Events2, value)
				End If
			End Set
		End Property

		Public Overridable Property s_ID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.ID2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.ID2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.ID2)
				Else
					Me.ID2 = MyBase.SetStringAsString(ColumnNames.ID2, value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName1)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName1)
				Else
					Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName2 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName2)
				Else
					Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentName)
				Else
					Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.HostCountry)
				Else
					Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, value)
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
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.HostCity)
				Else
					Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, value)
				End If
			End Set
		End Property

		Public Overridable Property s_StartDate As String
			Get
				If Me.IsColumnNull(ColumnNames.StartDate) Then
					Return String.Empty
				Else
					' The date comes back as whatever text GetStringAsString produces. No date
					' parsing or formatting happens in this property.
					Return MyBase.GetStringAsString(ColumnNames.StartDate)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.StartDate)
				Else
					' StartDate is the last s_ property. A column added to the class needs an s_
					' property in this region as well as a constant in StringPropertyNames that
					' follows the same s_ naming.
					Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, value)
				End If
			End Set
		End Property


	#End Region  	' String Properties


	''' <summary>
	''' The clause is built on first read and kept until FlushData. It adds its conditions to this
	''' entity's query.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			' Every read after the first returns the same clause, so reading Where.MatchID twice
			' yields one cached condition, not two. The clause is built with Me, so it shares this
			' entity's Query.
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property

	''' <summary>
	''' The clause is built on first read and kept until FlushData. It adds its aggregates to this
	''' entity's query.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			' After FlushData sets this field back to Nothing, the next read makes a new clause
			' whose cached fields all start at Nothing.
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
	
			Return _aggregateClause
		End Get
	End Property

	''' <summary>
	''' Both fields stay Nothing until Where or Aggregate is first read, and again after FlushData.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	Private _aggregateClause As AggregateClause = Nothing


	''' <summary>
	''' The entity maps a view, so no insert command is supplied. A row made with AddNew can be
	''' filled in memory, but this class gives no command that writes it to the database.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		' Nothing is returned rather than an exception thrown, so what a save attempt does without
		' an insert command is left to the base class.
		Return Nothing
	End Function

	''' <summary>
	''' No update command is supplied. The setters on this class change only the in-memory row.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		' Same as the insert case: the base class receives Nothing and decides what happens when
		' there is no update command.
		Return Nothing
	End Function

	''' <summary>
	''' No delete command is supplied either. Rows of the view are only read through this class.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
	End Function

    ''' <summary>
    ''' Each property returns a new SQLiteParameter on every read, so a parameter given to one
    ''' condition is never shared with another. Each parameter is named after its column and typed
    ''' DbType.String, matching the String properties of the entity.
    ''' </summary>
    Protected Class Parameters
		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				' The SQLiteParameter is built with the column name as its name and DbType.String
				' as its type. No value is set here; it is created empty for the clause that wraps
				' it.
				Return New SQLiteParameter(ColumnNames.MatchID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				' The property is Shared, so it is read without an instance. The class is
				' Protected, so only V_TeamMatchesWS, its nested classes and its subclasses can
				' reach these parameters.
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GroupName As SQLiteParameter
			Get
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
				Return New SQLiteParameter(ColumnNames.MatchNo, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1Score As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1Score, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2Score As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2Score, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinCountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.WinCountryID, DbType.String)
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
				Return New SQLiteParameter(ColumnNames.GameID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GameNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.GameNo, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayEvents As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayEvents, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property LineUpID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.LineUpID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property LineUpID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.LineUpID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score1 As SQLiteParameter
			Get
				' Score conditions are bound as strings too, so the value set on such a condition
				' must be text.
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
				Return New SQLiteParameter(ColumnNames.WinnerID, DbType.String)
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

		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Events1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Events2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2, DbType.String)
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

		Public Shared ReadOnly Property StartDate As SQLiteParameter
			Get
				' StartDate is bound as DbType.String, like every other column, so values given to
				' its conditions are passed as text.
				Return New SQLiteParameter(ColumnNames.StartDate, DbType.String)
			End Get
		End Property

	End Class

#Region "ColumnNames"
	''' <summary>
	''' Column names in the view. These strings are the keys for GetString, SetString and
	''' IsColumnNull, and they are the parameter names in Parameters. Each one must match the view's
	''' column name exactly.
	''' </summary>
	Public Class ColumnNames
		''' <summary>
		''' The values of Public Const fields are copied into the code that uses them when that code
		''' is compiled. Changing a value here reaches other assemblies only after they are rebuilt.
		''' </summary>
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
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const Events1 As String = "Events1"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Events2 As String = "Events2"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' Maps a view column name to its property name. The table is built on the first call and
		''' then kept for every later call. Keys are compared exactly, because a default Hashtable
		''' matches string keys case-sensitively, so "matchid" finds nothing. Here every column name
		''' equals its property name, so each of the 38 listed names maps to itself.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' ht stays Nothing until the first call, and this block fills it once.
			If ht Is Nothing Then

				' A default Hashtable has no fixed size and grows as the 38 entries are added, so
				' adding another column only means one more assignment line below.
				ht = new Hashtable

				' Keys are column names and values are property names. A column missing from this
				' list maps to Nothing.
				ht(MatchID) = V_TeamMatchesWS.PropertyNames.MatchID
				' The indexer assignment overwrites an existing key instead of throwing, unlike
				' Hashtable.Add. If two column constants ever shared a value, the later line would
				' replace the earlier entry. With the current names, all 38 keys are distinct.
				ht(TournamentID) = V_TeamMatchesWS.PropertyNames.TournamentID
				ht(GroupName) = V_TeamMatchesWS.PropertyNames.GroupName
				ht(Stage) = V_TeamMatchesWS.PropertyNames.Stage
				ht(MatchNo) = V_TeamMatchesWS.PropertyNames.MatchNo
				ht(CountryID1) = V_TeamMatchesWS.PropertyNames.CountryID1
				ht(CountryID2) = V_TeamMatchesWS.PropertyNames.CountryID2
				ht(CountryID1Score) = V_TeamMatchesWS.PropertyNames.CountryID1Score
				ht(CountryID2Score) = V_TeamMatchesWS.PropertyNames.CountryID2Score
				ht(WinCountryID) = V_TeamMatchesWS.PropertyNames.WinCountryID
				ht(PlayType) = V_TeamMatchesWS.PropertyNames.PlayType
				ht(CountryName1) = V_TeamMatchesWS.PropertyNames.CountryName1
				ht(CountryCode1) = V_TeamMatchesWS.PropertyNames.CountryCode1
				ht(CountryName2) = V_TeamMatchesWS.PropertyNames.CountryName2
				ht(CountryCode2) = V_TeamMatchesWS.PropertyNames.CountryCode2
				ht(GameID) = V_TeamMatchesWS.PropertyNames.GameID
				ht(GameNo) = V_TeamMatchesWS.PropertyNames.GameNo
				ht(PlayEvents) = V_TeamMatchesWS.PropertyNames.PlayEvents
				ht(LineUpID1) = V_TeamMatchesWS.PropertyNames.LineUpID1
				ht(LineUpID2) = V_TeamMatchesWS.PropertyNames.LineUpID2
				ht(Score1) = V_TeamMatchesWS.PropertyNames.Score1
				ht(Score2) = V_TeamMatchesWS.PropertyNames.Score2
				ht(Score3) = V_TeamMatchesWS.PropertyNames.Score3
				ht(WinnerID) = V_TeamMatchesWS.PropertyNames.WinnerID
				ht(GamePlayType) = V_TeamMatchesWS.PropertyNames.GamePlayType
				ht(MatchPlayEvents) = V_TeamMatchesWS.PropertyNames.MatchPlayEvents
				ht(PlayerID1) = V_TeamMatchesWS.PropertyNames.PlayerID1
				ht(Events1) = V_TeamMatchesWS.PropertyNames.Events1
				ht(ID1) = V_TeamMatchesWS.PropertyNames.ID1
				ht(PlayerID2) = V_TeamMatchesWS.PropertyNames.PlayerID2
				ht(Events2) = V_TeamMatchesWS.PropertyNames.Events2
				ht(ID2) = V_TeamMatchesWS.PropertyNames.ID2
				ht(PlayerName1) = V_TeamMatchesWS.PropertyNames.PlayerName1
				ht(PlayerName2) = V_TeamMatchesWS.PropertyNames.PlayerName2
				ht(TournamentName) = V_TeamMatchesWS.PropertyNames.TournamentName
				ht(HostCountry) = V_TeamMatchesWS.PropertyNames.HostCountry
				ht(HostCity) = V_TeamMatchesWS.PropertyNames.HostCity
				ht(StartDate) = V_TeamMatchesWS.PropertyNames.StartDate

			End If

			' A Hashtable returns Nothing for a missing key, and CType of Nothing to String is
			' still Nothing. An unknown name therefore comes back as Nothing rather than raising
			' an error.
			Return CType(ht(columnName), String)

		End Function

		''' <summary>
		''' Shared by all instances, so the table is built once for the whole class.
		''' </summary>
		Shared Private ht As HashTable = Nothing		
	End Class
#End Region	

#Region "PropertyNames"
	''' <summary>
	''' Names of the typed properties. Each constant must equal its property's name, or lookups by
	''' name go to the wrong member or to none.
	''' </summary>
	Public Class PropertyNames
		''' <summary>
		''' Kept separate from ColumnNames even though every value matches. A column whose view name
		''' differed from its property name would differ in these two lists only.
		''' </summary>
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
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const Events1 As String = "Events1"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Events2 As String = "Events2"
		Public Const ID2 As String = "ID2"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' Maps a property name to its view column name, the reverse of ToPropertyName. The table
		''' is built lazily on the first call. Lookups are case-sensitive, and an unknown name
		''' returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' This ht is a different Shared field from the one in ColumnNames, since each nested
			' class declares its own. Building one table does not build the other.
			If ht Is Nothing Then

				ht = new Hashtable

				' Keys are property names and values are column names. A property missing from
				' this list maps to Nothing.
				ht(MatchID) = V_TeamMatchesWS.ColumnNames.MatchID
				' Keys come from PropertyNames and values from ColumnNames, the reverse of
				' ToPropertyName. With equal strings on both sides, ToColumnName("Score1") returns
				' "Score1", and ToColumnName("s_Score1") returns Nothing, because s_ names are not
				' keys here.
				ht(TournamentID) = V_TeamMatchesWS.ColumnNames.TournamentID
				ht(GroupName) = V_TeamMatchesWS.ColumnNames.GroupName
				ht(Stage) = V_TeamMatchesWS.ColumnNames.Stage
				ht(MatchNo) = V_TeamMatchesWS.ColumnNames.MatchNo
				ht(CountryID1) = V_TeamMatchesWS.ColumnNames.CountryID1
				ht(CountryID2) = V_TeamMatchesWS.ColumnNames.CountryID2
				ht(CountryID1Score) = V_TeamMatchesWS.ColumnNames.CountryID1Score
				ht(CountryID2Score) = V_TeamMatchesWS.ColumnNames.CountryID2Score
				ht(WinCountryID) = V_TeamMatchesWS.ColumnNames.WinCountryID
				ht(PlayType) = V_TeamMatchesWS.ColumnNames.PlayType
				ht(CountryName1) = V_TeamMatchesWS.ColumnNames.CountryName1
				ht(CountryCode1) = V_TeamMatchesWS.ColumnNames.CountryCode1
				ht(CountryName2) = V_TeamMatchesWS.ColumnNames.CountryName2
				ht(CountryCode2) = V_TeamMatchesWS.ColumnNames.CountryCode2
				ht(GameID) = V_TeamMatchesWS.ColumnNames.GameID
				ht(GameNo) = V_TeamMatchesWS.ColumnNames.GameNo
				ht(PlayEvents) = V_TeamMatchesWS.ColumnNames.PlayEvents
				ht(LineUpID1) = V_TeamMatchesWS.ColumnNames.LineUpID1
				ht(LineUpID2) = V_TeamMatchesWS.ColumnNames.LineUpID2
				ht(Score1) = V_TeamMatchesWS.ColumnNames.Score1
				ht(Score2) = V_TeamMatchesWS.ColumnNames.Score2
				ht(Score3) = V_TeamMatchesWS.ColumnNames.Score3
				ht(WinnerID) = V_TeamMatchesWS.ColumnNames.WinnerID
				ht(GamePlayType) = V_TeamMatchesWS.ColumnNames.GamePlayType
				ht(MatchPlayEvents) = V_TeamMatchesWS.ColumnNames.MatchPlayEvents
				ht(PlayerID1) = V_TeamMatchesWS.ColumnNames.PlayerID1
				ht(Events1) = V_TeamMatchesWS.ColumnNames.Events1
				ht(ID1) = V_TeamMatchesWS.ColumnNames.ID1
				ht(PlayerID2) = V_TeamMatchesWS.ColumnNames.PlayerID2
				ht(Events2) = V_TeamMatchesWS.ColumnNames.Events2
				ht(ID2) = V_TeamMatchesWS.ColumnNames.ID2
				ht(PlayerName1) = V_TeamMatchesWS.ColumnNames.PlayerName1
				ht(PlayerName2) = V_TeamMatchesWS.ColumnNames.PlayerName2
				ht(TournamentName) = V_TeamMatchesWS.ColumnNames.TournamentName
				ht(HostCountry) = V_TeamMatchesWS.ColumnNames.HostCountry
				ht(HostCity) = V_TeamMatchesWS.ColumnNames.HostCity
				ht(StartDate) = V_TeamMatchesWS.ColumnNames.StartDate

			End If

			' A missing key yields Nothing through the Hashtable indexer and the CType, so callers
			' must handle an unknown property name.
			Return CType(ht(propertyName), String)

		End Function

		''' <summary>
		''' Shared by all instances and filled on the first call to ToColumnName.
		''' </summary>
		Shared Private ht As HashTable = Nothing		
	End Class
#End Region	
	
#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ properties, for code that finds a property by name. Each constant is the
	''' typed property name with s_ in front, so MatchID becomes s_MatchID. Renaming an s_ property
	''' without renaming its constant breaks that lookup.
	''' </summary>
	Public Class StringPropertyNames
		''' <summary>
		''' These constants are plain strings, and nothing in the class checks them against the s_
		''' properties, so the compiler does not catch a mismatch after a rename.
		''' </summary>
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
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const Events1 As String = "s_Events1"
		Public Const ID1 As String = "s_ID1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const Events2 As String = "s_Events2"
		Public Const ID2 As String = "s_ID2"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const TournamentName As String = "s_TournamentName"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		Public Const StartDate As String = "s_StartDate"
	End Class
#End Region		
	
End Class
