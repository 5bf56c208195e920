''' <summary>
''' Read-only entity over the V_MatchesXD view. Rows are loaded through the base query. Filters
''' and aggregates are built through the nested clause classes. The insert, update and delete
''' command builders at the end of the class all return Nothing.
''' </summary>
Public Class V_MatchesXD
	Inherits MyGeneration.dOOdads.SQLiteEntity
	
	
#Region "Where Clause"
	''' <summary>
	''' Builds WHERE conditions for this entity's query, one cached parameter per column. A
	''' column's condition is added to the query the first time its property is read. For more
	''' than one condition on a column, go through TearOff.
	''' </summary>
	Public Class WhereClause
		
		''' <summary>
		''' The clause writes into this entity's query for its whole life. A clause belongs to
		''' the entity it was built for.
		''' </summary>
		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			' Stores the entity with no null check. A Nothing entity is accepted here and fails
			' only later, when the first column property reaches _entity.Query.
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Created on first use and then reused. It keeps no state besides the back reference
		''' to this clause, so sharing one instance is enough.
		''' </summary>
		Public ReadOnly Property TearOff() As TearOffWhereParameter
			Get
				' Lazy creation. A clause that never needs the tear-off never builds one.
				If _tearOff Is Nothing Then
					' Passes Me so the tear-off reaches _entity through this clause. That one
					' instance then serves every later read of TearOff for the life of this
					' WhereClause.
					_tearOff = new TearOffWhereParameter(Me)
				End If

				' WhereClauseReset leaves this object in place. That is harmless because the
				' tear-off holds no parameters of its own, only the back reference.
				Return _tearOff
			End Get
		End Property

		#Region "TearOff's"
		''' <summary>
		''' Uncached counterpart of the WhereClause properties. Every read creates a new
		''' parameter and adds it to the query. This is the way to put more than one condition
		''' on a column: two reads of TearOff.StartDate give two separate parameters, for
		''' example a lower and an upper bound. The cached properties on WhereClause can only
		''' ever give one parameter per column.
		''' </summary>
		Public class TearOffWhereParameter

			''' <summary>
			''' Keeps the owning clause so each property can reach the entity's query.
			''' </summary>
			Public Sub New(ByVal clause As WhereClause)
				' Stores the clause without a null check. A Nothing clause is accepted here, and
				' the first column property would then fail when it reaches _clause._entity.
				Me._clause = clause
			End Sub
	

			''' <summary>
			''' Each read pairs ColumnNames.MatchID with a new SQLiteParameter from
			''' Parameters.MatchID. Two MatchID conditions on the query therefore never share one
			''' parameter object, even when both are present at once.
			''' </summary>
			Public ReadOnly Property MatchID() As MyGeneration.dOOdads.WhereParameter
				Get
					' Starts with the Equal operand and the column's text-typed SQLite
					' parameter from Parameters. Anything else about the condition is set on
					' the returned object.
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.MatchID, Parameters.MatchID, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					' The parameter is added to the query before it is returned, so the
					' condition is in place even if the caller never touches the returned
					' object.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Reading TournamentID twice gives two TournamentID entries on the query. LoadAll
			''' joins entries with "AND", so a row must satisfy both. That makes this the route for
			''' two conditions on one column, such as a lower and an upper bound.
			''' </summary>
			Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Builds the condition against the column text "Events". The cache on WhereClause is
			''' _Events_W, which this property never reads or writes, so reads here do not change
			''' what WhereClause.Events returns.
			''' </summary>
			Public ReadOnly Property Events() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Events, Parameters.Events, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' GameNo is bound as DbType.String like every column, so the condition value travels
			''' as text. If the view compares it as text, "02" and "2" are different values.
			''' </summary>
			Public ReadOnly Property GameNo() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.GameNo, Parameters.GameNo, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Nothing here checks whether a MatchNo condition is already on the query; each read
			''' appends another one. Within this class, the entries are removed by the
			''' FlushWhereParameters call inside WhereClauseReset.
			''' </summary>
			Public ReadOnly Property MatchNo() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Starts as an Equal condition on "Round". Whatever the caller later changes on the
			''' returned object applies to this one entry only, because each read builds its own
			''' WhereParameter.
			''' </summary>
			Public ReadOnly Property Round() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Round, Parameters.Round, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' ID1 and ID2 are separate columns with separate properties. A condition meant to
			''' cover both needs one entry per column, and LoadAll joins those entries with "AND",
			''' not "OR".
			''' </summary>
			Public ReadOnly Property ID1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.ID1, Parameters.ID1, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Builds the ID2 entry the same way as ID1, against the column string "ID2" and a new
			''' parameter from Parameters.ID2.
			''' </summary>
			Public ReadOnly Property ID2() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.ID2, Parameters.ID2, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The score parameter is text like every other one, so an Equal match compares
			''' text values.
			''' </summary>
			Public ReadOnly Property Score1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Score1, Parameters.Score1, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' If Score2 is compared as text, "10" orders before "9". A range built from two Score2
			''' reads would then follow text order, not numeric order.
			''' </summary>
			Public ReadOnly Property Score2() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Score2, Parameters.Score2, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Score3 follows the same text rule as Score1 and Score2. Its entry is independent of
			''' the other two score columns.
			''' </summary>
			Public ReadOnly Property Score3() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.Score3, Parameters.Score3, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The WinID value is passed as a string even when it holds only digits, because
			''' Parameters.WinID is created with DbType.String.
			''' </summary>
			Public ReadOnly Property WinID() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.WinID, Parameters.WinID, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Each read appends one Equal entry on "PlayType". To remove it again, call
			''' WhereClauseReset, which flushes every where entry and not only this one.
			''' </summary>
			Public ReadOnly Property PlayType() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayType, Parameters.PlayType, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Appends an XDID1 entry. The XDID2 property below builds an unrelated entry against a
			''' different column string, so a filter on one leaves the other unconstrained.
			''' </summary>
			Public ReadOnly Property XDID1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.XDID1, Parameters.XDID1, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property XDID2() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.XDID2, Parameters.XDID2, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The suffixes 1a, 1b, 2a and 2b each have their own PlayerID, PlayerName, CountryID,
			''' CountryName and CountryCode properties. A condition built through one suffix never
			''' reaches the columns of another.
			''' </summary>
			Public ReadOnly Property PlayerID1a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' With the Equal operand, a name condition matches only the exact stored text of
			''' "PlayerName1a". Any case or collation rule comes from the database, not from this
			''' code.
			''' </summary>
			Public ReadOnly Property PlayerName1a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryID1a, Parameters.CountryID1a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' CountryName1a and CountryCode1a are separate columns. Filtering on the name puts no
			''' condition on the code column, and the reverse holds too.
			''' </summary>
			Public ReadOnly Property CountryName1a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryName1a, Parameters.CountryName1a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' PlayerID1b gets its own column string and a new parameter. A condition here is
			''' joined with any PlayerID1a condition through "AND" when LoadAll runs.
			''' </summary>
			Public ReadOnly Property PlayerID1b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryID1b, Parameters.CountryID1b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryName1b, Parameters.CountryName1b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The 2a group repeats the 1a pattern against its own column strings. Nothing links a
			''' PlayerID2a entry to the PlayerID1a entries already on the query.
			''' </summary>
			Public ReadOnly Property PlayerID2a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryID2a, Parameters.CountryID2a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryName2a, Parameters.CountryName2a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2a() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' PlayerID2b completes the four player ID columns. Each of the four columns needs its
			''' own entry to be filtered.
			''' </summary>
			Public ReadOnly Property PlayerID2b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryID2b, Parameters.CountryID2b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryName2b, Parameters.CountryName2b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2b() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The StartDate condition compares text against text, because the parameter is
			''' DbType.String. Two reads give a lower and an upper bound as separate conditions.
			''' </summary>
			Public ReadOnly Property StartDate() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.StartDate, Parameters.StartDate, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' HostCountry is a separate column from the CountryName and CountryCode columns of the
			''' four player groups. A HostCountry filter constrains none of those columns.
			''' </summary>
			Public ReadOnly Property HostCountry() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.HostCountry, Parameters.HostCountry, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Appends an Equal entry on "HostCity". Matching a city together with a country takes
			''' two entries, one from this property and one from HostCountry.
			''' </summary>
			Public ReadOnly Property HostCity() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.HostCity, Parameters.HostCity, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' A column added to the view needs a matching property here, a cached property with
			''' its field and reset line in WhereClause, and entries in Parameters, ColumnNames,
			''' PropertyNames and StringPropertyNames.
			''' </summary>
			Public ReadOnly Property TournamentName() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As MyGeneration.dOOdads.WhereParameter = New MyGeneration.dOOdads.WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, MyGeneration.dOOdads.WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back reference used only to reach the owning entity's query.
			''' </summary>
			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' Cached access. The first read goes through TearOff and adds one Equal condition on
		''' MatchID to the query. Every later read returns that same object and adds nothing.
		''' Reading the property only to inspect it still leaves that condition on the query.
		''' </summary>
		Public ReadOnly Property MatchID() As MyGeneration.dOOdads.WhereParameter 
			Get
				' A field set to Nothing is the only sign of an empty cache. After
				' WhereClauseReset sets it back, the next read adds a fresh MatchID entry to the
				' query.
				If _MatchID_W Is Nothing Then
					' The query entry is added inside TearOff.MatchID. This line only keeps the
					' returned object so that later reads can hand the same one back.
					_MatchID_W = TearOff.MatchID
				End If
				' Example: reading Where.MatchID twice adds one entry and returns the same object
				' both times. Reading TearOff.MatchID twice would add two entries.
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' The cached TournamentID entry and any entries made through TearOff.TournamentID can sit
		''' on the query together. Each of them counts as a separate condition.
		''' </summary>
		Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		''' <summary>
		''' Events follows the MatchID pattern. Its cache _Events_W is filled here and cleared by
		''' the matching assignment in WhereClauseReset.
		''' </summary>
		Public ReadOnly Property Events() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
			End Get
		End Property

		''' <summary>
		''' A GameNo condition and a MatchNo condition are separate entries. When LoadAll runs, a
		''' row has to meet both.
		''' </summary>
		Public ReadOnly Property GameNo() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _GameNo_W Is Nothing Then
					_GameNo_W = TearOff.GameNo
				End If
				Return _GameNo_W
			End Get
		End Property

		Public ReadOnly Property MatchNo() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		''' <summary>
		''' At most one Round condition comes from this property until WhereClauseReset runs or
		''' FlushData drops the clause.
		''' </summary>
		Public ReadOnly Property Round() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
			End Get
		End Property

		''' <summary>
		''' The ID1 cache is independent of the ID2 cache. Reading ID1 does not add or reuse an ID2
		''' entry.
		''' </summary>
		Public ReadOnly Property ID1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property ID2() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		''' <summary>
		''' Only one Score1 entry can come from here. A score range needs two reads of
		''' TearOff.Score1, each giving its own bound.
		''' </summary>
		Public ReadOnly Property Score1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Score1_W Is Nothing Then
					_Score1_W = TearOff.Score1
				End If
				Return _Score1_W
			End Get
		End Property

		Public ReadOnly Property Score2() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Score2_W Is Nothing Then
					_Score2_W = TearOff.Score2
				End If
				Return _Score2_W
			End Get
		End Property

		Public ReadOnly Property Score3() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Score3_W Is Nothing Then
					_Score3_W = TearOff.Score3
				End If
				Return _Score3_W
			End Get
		End Property

		''' <summary>
		''' The first read fixes which WhereParameter object stands for WinID. Later reads return
		''' that object even after the caller has changed settings on it.
		''' </summary>
		Public ReadOnly Property WinID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		Public ReadOnly Property PlayType() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayType_W Is Nothing Then
					_PlayType_W = TearOff.PlayType
				End If
				Return _PlayType_W
			End Get
		End Property

		Public ReadOnly Property XDID1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _XDID1_W Is Nothing Then
					_XDID1_W = TearOff.XDID1
				End If
				Return _XDID1_W
			End Get
		End Property

		Public ReadOnly Property XDID2() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _XDID2_W Is Nothing Then
					_XDID2_W = TearOff.XDID2
				End If
				Return _XDID2_W
			End Get
		End Property

		''' <summary>
		''' PlayerID1a and the other player columns each keep a separate cache field. Filtering on
		''' one player column leaves the others unset.
		''' </summary>
		Public ReadOnly Property PlayerID1a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerID1a_W Is Nothing Then
					_PlayerID1a_W = TearOff.PlayerID1a
				End If
				Return _PlayerID1a_W
			End Get
		End Property

		''' <summary>
		''' The cached PlayerName1a entry is the object a caller changes to set the name condition,
		''' because later reads return that same object.
		''' </summary>
		Public ReadOnly Property PlayerName1a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerName1a_W Is Nothing Then
					_PlayerName1a_W = TearOff.PlayerName1a
				End If
				Return _PlayerName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryID1a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryID1a_W Is Nothing Then
					_CountryID1a_W = TearOff.CountryID1a
				End If
				Return _CountryID1a_W
			End Get
		End Property

		Public ReadOnly Property CountryName1a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryName1a_W Is Nothing Then
					_CountryName1a_W = TearOff.CountryName1a
				End If
				Return _CountryName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryCode1a_W Is Nothing Then
					_CountryCode1a_W = TearOff.CountryCode1a
				End If
				Return _CountryCode1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerID1b_W Is Nothing Then
					_PlayerID1b_W = TearOff.PlayerID1b
				End If
				Return _PlayerID1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerName1b_W Is Nothing Then
					_PlayerName1b_W = TearOff.PlayerName1b
				End If
				Return _PlayerName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryID1b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryID1b_W Is Nothing Then
					_CountryID1b_W = TearOff.CountryID1b
				End If
				Return _CountryID1b_W
			End Get
		End Property

		Public ReadOnly Property CountryName1b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryName1b_W Is Nothing Then
					_CountryName1b_W = TearOff.CountryName1b
				End If
				Return _CountryName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryCode1b_W Is Nothing Then
					_CountryCode1b_W = TearOff.CountryCode1b
				End If
				Return _CountryCode1b_W
			End Get
		End Property

		''' <summary>
		''' The PlayerID2a cache field is cleared together with all the other fields in
		''' WhereClauseReset. There is no call that clears only this one.
		''' </summary>
		Public ReadOnly Property PlayerID2a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerID2a_W Is Nothing Then
					_PlayerID2a_W = TearOff.PlayerID2a
				End If
				Return _PlayerID2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerName2a_W Is Nothing Then
					_PlayerName2a_W = TearOff.PlayerName2a
				End If
				Return _PlayerName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryID2a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryID2a_W Is Nothing Then
					_CountryID2a_W = TearOff.CountryID2a
				End If
				Return _CountryID2a_W
			End Get
		End Property

		Public ReadOnly Property CountryName2a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryName2a_W Is Nothing Then
					_CountryName2a_W = TearOff.CountryName2a
				End If
				Return _CountryName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2a() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryCode2a_W Is Nothing Then
					_CountryCode2a_W = TearOff.CountryCode2a
				End If
				Return _CountryCode2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerID2b_W Is Nothing Then
					_PlayerID2b_W = TearOff.PlayerID2b
				End If
				Return _PlayerID2b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerName2b_W Is Nothing Then
					_PlayerName2b_W = TearOff.PlayerName2b
				End If
				Return _PlayerName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryID2b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryID2b_W Is Nothing Then
					_CountryID2b_W = TearOff.CountryID2b
				End If
				Return _CountryID2b_W
			End Get
		End Property

		Public ReadOnly Property CountryName2b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryName2b_W Is Nothing Then
					_CountryName2b_W = TearOff.CountryName2b
				End If
				Return _CountryName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2b() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryCode2b_W Is Nothing Then
					_CountryCode2b_W = TearOff.CountryCode2b
				End If
				Return _CountryCode2b_W
			End Get
		End Property

		''' <summary>
		''' Only one StartDate condition can come from this cached property. Use
		''' TearOff.StartDate for a range.
		''' </summary>
		Public ReadOnly Property StartDate() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

		''' <summary>
		''' HostCountry is cached like the other columns. The same object comes back until a reset
		''' or FlushData replaces the clause.
		''' </summary>
		Public ReadOnly Property HostCountry() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _HostCountry_W Is Nothing Then
					_HostCountry_W = TearOff.HostCountry
				End If
				Return _HostCountry_W
			End Get
		End Property

		Public ReadOnly Property HostCity() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _HostCity_W Is Nothing Then
					_HostCity_W = TearOff.HostCity
				End If
				Return _HostCity_W
			End Get
		End Property

		''' <summary>
		''' This is the last cached where property. Its field _TournamentName_W is the last one
		''' cleared in WhereClauseReset.
		''' </summary>
		Public ReadOnly Property TournamentName() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		''' <summary>
		''' One cache field per column. Nothing means no condition for that column has been
		''' added through the cached properties yet. WhereClauseReset sets all of them back to
		''' Nothing.
		''' </summary>
		Private _MatchID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		''' <summary>
		''' Filled only by the TournamentID property. Reads through TearOff never touch this field,
		''' so entries made through TearOff are invisible to the cache.
		''' </summary>
		Private _TournamentID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Events_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _GameNo_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _MatchNo_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Round_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _ID1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _ID2_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Score1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Score2_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Score3_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _WinID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayType_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _XDID1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _XDID2_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerID1a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerName1a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryID1a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryName1a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryCode1a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerID1b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerName1b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryID1b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryName1b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryCode1b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerID2a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerName2a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryID2a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryName2a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryCode2a_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerID2b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerName2b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryID2b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryName2b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryCode2b_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _StartDate_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _HostCountry_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _HostCity_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _TournamentName_W As MyGeneration.dOOdads.WhereParameter = Nothing

		''' <summary>
		''' Clears every cached where parameter and then flushes the query's own list. Both
		''' halves are needed. If only the query were flushed, the cached objects would stay,
		''' and the next read of a property such as MatchID would hand back a parameter the
		''' query no longer holds, so that filter would silently be missing. If only the caches
		''' were cleared, the old conditions would stay in the query.
		''' </summary>
		Public Sub WhereClauseReset()

		' Every cache field declared above is cleared in this block. A new column needs its own
		' line here, or its property would keep returning a parameter that the flush below removed
		' from the query.
		_MatchID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_GameNo_W = Nothing
		_MatchNo_W = Nothing
		_Round_W = Nothing
		_ID1_W = Nothing
		_ID2_W = Nothing
		_Score1_W = Nothing
		_Score2_W = Nothing
		_Score3_W = Nothing
		_WinID_W = Nothing
		_PlayType_W = Nothing
		_XDID1_W = Nothing
		_XDID2_W = Nothing
		_PlayerID1a_W = Nothing
		_PlayerName1a_W = Nothing
		_CountryID1a_W = Nothing
		_CountryName1a_W = Nothing
		_CountryCode1a_W = Nothing
		_PlayerID1b_W = Nothing
		_PlayerName1b_W = Nothing
		_CountryID1b_W = Nothing
		_CountryName1b_W = Nothing
		_CountryCode1b_W = Nothing
		_PlayerID2a_W = Nothing
		_PlayerName2a_W = Nothing
		_CountryID2a_W = Nothing
		_CountryName2a_W = Nothing
		_CountryCode2a_W = Nothing
		_PlayerID2b_W = Nothing
		_PlayerName2b_W = Nothing
		_CountryID2b_W = Nothing
		_CountryName2b_W = Nothing
		_CountryCode2b_W = Nothing
		' TearOff reads are not tracked in any field. Extra StartDate bounds made through TearOff
		' are removed only by the flush below, not by these assignments.
		_StartDate_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		' The order of these assignments does not matter, since each is independent. What matters
		' is that all of them run before FlushWhereParameters.
		_TournamentName_W = Nothing
			' Runs after all caches are cleared, so when the method returns the clause and the
			' query agree that no where parameter exists.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' The entity whose query receives every where parameter built by this clause.
		''' </summary>
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		''' <summary>
		''' Lazily filled by TearOff. Nothing until first use.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
	End Class	

	#Region "Where Clause Sub-Class TearOff"
	''' <summary>
	''' Holds Nothing until the Where property is first read. FlushData sets it back to Nothing.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	''' <summary>
	''' Built once per entity on first access and kept until FlushData sets it to Nothing. Every
	''' filter built through it goes to this entity's query.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			' Lazy creation. An entity that never filters never builds a where clause.
			If _whereClause Is Nothing Then
				' Me is passed as the BusinessEntity the clause writes into. Every where entry
				' built through this clause therefore lands on this instance's Query and no other.
				_whereClause = New WhereClause(Me)
			End If
			' The same clause object comes back on every read. Its cached where parameters
			' therefore persist between calls until FlushData replaces the clause.
			Return _whereClause
		End Get
	End Property
	#End Region	
	
	#End Region	
	

	#Region "Aggregate Clause"
	''' <summary>
	''' Builds aggregate entries for this entity's query. It follows the same pattern as
	''' WhereClause: cached per-column properties add one entry on first read, and TearOff adds
	''' a new entry on every read.
	''' </summary>
	Public Class AggregateClause
			
		''' <summary>
		''' As with WhereClause, the clause is bound to one entity and writes into that entity's
		''' query.
		''' </summary>
		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			' The entity is stored without a null check. A Nothing entity fails only at the first
			' property read that reaches Query.
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Created on first use and reused afterwards. It holds only the back reference to this
		''' clause.
		''' </summary>
		Public ReadOnly Property TearOff() As TearOffAggregateParameter
			Get
				' Built on first read and passed Me, so aggregate entries made through the
				' tear-off reach this clause's entity.
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If
	
				' Returns the one shared tear-off. AggregateClauseReset leaves it in place,
				' because it holds no aggregate entries itself.
				Return _tearOff
			End Get
		End Property

		#Region "AggregateParameter TearOff"
		''' <summary>
		''' Uncached aggregate builder. Every read creates a new aggregate parameter and adds it
		''' to the query, so two reads of the same column give two aggregate entries.
		''' </summary>
		Public class TearOffAggregateParameter

			''' <summary>
			''' Keeps the owning clause so each property can reach the entity's query.
			''' </summary>
			Public Sub New(ByVal clause As AggregateClause)
				' Keeps the owning AggregateClause. Each property reaches the query through
				' _clause._entity, with no null check on the way.
				Me._clause = clause
			End Sub
		
			Public ReadOnly Property MatchID() As MyGeneration.dOOdads.AggregateParameter
				Get
					' Created from the column name and its text-typed parameter only. Nothing
					' else about the aggregate is set here.
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
					' Added before returning, so the entry is on the query whether or not the
					' caller keeps the returned object.
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Two reads of TournamentID give two aggregate entries on the same column. Each one
			''' can be set up on its own returned object, for example for two different aggregates
			''' of that column.
			''' </summary>
			Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The Events aggregate uses the same column string as the where side. A filter and an
			''' aggregate on Events therefore refer to the same column.
			''' </summary>
			Public ReadOnly Property Events() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Events, Parameters.Events)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Each read creates a new SQLiteParameter through Parameters.GameNo. Aggregate entries
			''' never share a parameter object with where entries.
			''' </summary>
			Public ReadOnly Property GameNo() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.GameNo, Parameters.GameNo)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Appends a MatchNo aggregate entry without checking for an earlier one. Within this
			''' class the entries are removed only by FlushAggregateParameters in
			''' AggregateClauseReset.
			''' </summary>
			Public ReadOnly Property MatchNo() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.MatchNo, Parameters.MatchNo)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The Round aggregate is created with only the column and its text parameter. Anything
			''' further about the aggregate is set on the returned object.
			''' </summary>
			Public ReadOnly Property Round() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Round, Parameters.Round)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID1() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.ID1, Parameters.ID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID2() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.ID2, Parameters.ID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' If Score1 is aggregated as text, ordering follows strings rather than numbers. For
			''' example, "9" comes after "10" when compared as text.
			''' </summary>
			Public ReadOnly Property Score1() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Score1, Parameters.Score1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score2() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Score2, Parameters.Score2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Score3() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.Score3, Parameters.Score3)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The WinID aggregate works on a text-typed parameter, the same as the where condition
			''' on WinID.
			''' </summary>
			Public ReadOnly Property WinID() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.WinID, Parameters.WinID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayType() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayType, Parameters.PlayType)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' XDID1 and XDID2 aggregate separately. Each read adds an entry only for its own
			''' column.
			''' </summary>
			Public ReadOnly Property XDID1() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.XDID1, Parameters.XDID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property XDID2() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.XDID2, Parameters.XDID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The player-column aggregates follow the same pattern for the 1a, 1b, 2a and 2b
			''' suffixes, one property per column.
			''' </summary>
			Public ReadOnly Property PlayerID1a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Appends an entry for "PlayerName1a". Two reads give two entries, which the cached
			''' PlayerName1a on AggregateClause would never produce.
			''' </summary>
			Public ReadOnly Property PlayerName1a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryID1a, Parameters.CountryID1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryName1a, Parameters.CountryName1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryID1b, Parameters.CountryID1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryName1b, Parameters.CountryName1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryID2a, Parameters.CountryID2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryName2a, Parameters.CountryName2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2a() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryID2b, Parameters.CountryID2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryName2b, Parameters.CountryName2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2b() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The aggregate over StartDate uses the text-typed parameter from Parameters, like
			''' every other column here.
			''' </summary>
			Public ReadOnly Property StartDate() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The HostCountry aggregate is independent of the CountryName aggregates of the player
			''' groups.
			''' </summary>
			Public ReadOnly Property HostCountry() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.HostCountry, Parameters.HostCountry)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property HostCity() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.HostCity, Parameters.HostCity)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' This is the last aggregate tear-off property. A new view column needs one here,
			''' alongside its cached property, field and reset line in AggregateClause.
			''' </summary>
			Public ReadOnly Property TournamentName() As MyGeneration.dOOdads.AggregateParameter
				Get
					Dim where As MyGeneration.dOOdads.AggregateParameter = New MyGeneration.dOOdads.AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back reference used only to reach the owning entity's query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' Cached access. The first read adds one aggregate entry for MatchID to the query
		''' through TearOff. Later reads return the same object and add nothing more.
		''' </summary>
		Public ReadOnly Property MatchID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				' Nothing means no cached MatchID aggregate yet. AggregateClauseReset puts the
				' field back to Nothing, so the next read adds a new entry.
				If _MatchID_W Is Nothing Then
					' The add to the query happens inside TearOff.MatchID. This line only
					' remembers the result.
					_MatchID_W = TearOff.MatchID
				End If
				' Example: reading Aggregate.MatchID twice adds one aggregate entry and returns
				' the same object both times.
				Return _MatchID_W
			End Get
		End Property

		''' <summary>
		''' The cached TournamentID aggregate can coexist with entries made through
		''' TearOff.TournamentID. Each one is a separate aggregate on the query.
		''' </summary>
		Public ReadOnly Property TournamentID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property Events() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
			End Get
		End Property

		Public ReadOnly Property GameNo() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _GameNo_W Is Nothing Then
					_GameNo_W = TearOff.GameNo
				End If
				Return _GameNo_W
			End Get
		End Property

		Public ReadOnly Property MatchNo() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
			End Get
		End Property

		Public ReadOnly Property Round() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
			End Get
		End Property

		Public ReadOnly Property ID1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property ID2() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		''' <summary>
		''' Only one Score1 aggregate comes from this property. A second aggregate of Score1 needs
		''' TearOff.Score1.
		''' </summary>
		Public ReadOnly Property Score1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Score1_W Is Nothing Then
					_Score1_W = TearOff.Score1
				End If
				Return _Score1_W
			End Get
		End Property

		Public ReadOnly Property Score2() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Score2_W Is Nothing Then
					_Score2_W = TearOff.Score2
				End If
				Return _Score2_W
			End Get
		End Property

		Public ReadOnly Property Score3() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Score3_W Is Nothing Then
					_Score3_W = TearOff.Score3
				End If
				Return _Score3_W
			End Get
		End Property

		''' <summary>
		''' The first read fixes the WinID aggregate object. Later reads return it with any settings
		''' the caller has applied.
		''' </summary>
		Public ReadOnly Property WinID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		Public ReadOnly Property PlayType() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayType_W Is Nothing Then
					_PlayType_W = TearOff.PlayType
				End If
				Return _PlayType_W
			End Get
		End Property

		Public ReadOnly Property XDID1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _XDID1_W Is Nothing Then
					_XDID1_W = TearOff.XDID1
				End If
				Return _XDID1_W
			End Get
		End Property

		Public ReadOnly Property XDID2() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _XDID2_W Is Nothing Then
					_XDID2_W = TearOff.XDID2
				End If
				Return _XDID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerID1a_W Is Nothing Then
					_PlayerID1a_W = TearOff.PlayerID1a
				End If
				Return _PlayerID1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerName1a_W Is Nothing Then
					_PlayerName1a_W = TearOff.PlayerName1a
				End If
				Return _PlayerName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryID1a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryID1a_W Is Nothing Then
					_CountryID1a_W = TearOff.CountryID1a
				End If
				Return _CountryID1a_W
			End Get
		End Property

		Public ReadOnly Property CountryName1a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryName1a_W Is Nothing Then
					_CountryName1a_W = TearOff.CountryName1a
				End If
				Return _CountryName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryCode1a_W Is Nothing Then
					_CountryCode1a_W = TearOff.CountryCode1a
				End If
				Return _CountryCode1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerID1b_W Is Nothing Then
					_PlayerID1b_W = TearOff.PlayerID1b
				End If
				Return _PlayerID1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerName1b_W Is Nothing Then
					_PlayerName1b_W = TearOff.PlayerName1b
				End If
				Return _PlayerName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryID1b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryID1b_W Is Nothing Then
					_CountryID1b_W = TearOff.CountryID1b
				End If
				Return _CountryID1b_W
			End Get
		End Property

		Public ReadOnly Property CountryName1b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryName1b_W Is Nothing Then
					_CountryName1b_W = TearOff.CountryName1b
				End If
				Return _CountryName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryCode1b_W Is Nothing Then
					_CountryCode1b_W = TearOff.CountryCode1b
				End If
				Return _CountryCode1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerID2a_W Is Nothing Then
					_PlayerID2a_W = TearOff.PlayerID2a
				End If
				Return _PlayerID2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerName2a_W Is Nothing Then
					_PlayerName2a_W = TearOff.PlayerName2a
				End If
				Return _PlayerName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryID2a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryID2a_W Is Nothing Then
					_CountryID2a_W = TearOff.CountryID2a
				End If
				Return _CountryID2a_W
			End Get
		End Property

		Public ReadOnly Property CountryName2a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryName2a_W Is Nothing Then
					_CountryName2a_W = TearOff.CountryName2a
				End If
				Return _CountryName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2a() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryCode2a_W Is Nothing Then
					_CountryCode2a_W = TearOff.CountryCode2a
				End If
				Return _CountryCode2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerID2b_W Is Nothing Then
					_PlayerID2b_W = TearOff.PlayerID2b
				End If
				Return _PlayerID2b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerName2b_W Is Nothing Then
					_PlayerName2b_W = TearOff.PlayerName2b
				End If
				Return _PlayerName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryID2b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryID2b_W Is Nothing Then
					_CountryID2b_W = TearOff.CountryID2b
				End If
				Return _CountryID2b_W
			End Get
		End Property

		Public ReadOnly Property CountryName2b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryName2b_W Is Nothing Then
					_CountryName2b_W = TearOff.CountryName2b
				End If
				Return _CountryName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2b() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryCode2b_W Is Nothing Then
					_CountryCode2b_W = TearOff.CountryCode2b
				End If
				Return _CountryCode2b_W
			End Get
		End Property

		''' <summary>
		''' A single StartDate aggregate is cached here. StartDate stays text, as in the where
		''' clause and the typed property.
		''' </summary>
		Public ReadOnly Property StartDate() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

		Public ReadOnly Property HostCountry() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _HostCountry_W Is Nothing Then
					_HostCountry_W = TearOff.HostCountry
				End If
				Return _HostCountry_W
			End Get
		End Property

		Public ReadOnly Property HostCity() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _HostCity_W Is Nothing Then
					_HostCity_W = TearOff.HostCity
				End If
				Return _HostCity_W
			End Get
		End Property

		''' <summary>
		''' This is the last cached aggregate property. Its field is cleared at the end of the list
		''' in AggregateClauseReset.
		''' </summary>
		Public ReadOnly Property TournamentName() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _TournamentName_W Is Nothing Then
					_TournamentName_W = TearOff.TournamentName
				End If
				Return _TournamentName_W
			End Get
		End Property

		''' <summary>
		''' One cache field per column. Nothing means no aggregate entry for that column has
		''' been added through the cached properties yet.
		''' </summary>
		Private _MatchID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		''' <summary>
		''' Filled only by the TournamentID aggregate property. TearOff reads leave this field
		''' unchanged.
		''' </summary>
		Private _TournamentID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Events_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _GameNo_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _MatchNo_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Round_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _ID1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _ID2_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Score1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Score2_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Score3_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _WinID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayType_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _XDID1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _XDID2_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerID1a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerName1a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryID1a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryName1a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryCode1a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerID1b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerName1b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryID1b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryName1b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryCode1b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerID2a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerName2a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryID2a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryName2a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryCode2a_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerID2b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerName2b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryID2b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryName2b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryCode2b_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _StartDate_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _HostCountry_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _HostCity_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _TournamentName_W As MyGeneration.dOOdads.AggregateParameter = Nothing

		''' <summary>
		''' Same two-step reset as WhereClauseReset. The cached aggregate parameters are
		''' cleared, then the query's aggregate list is flushed. A later property read then adds
		''' a fresh parameter instead of returning one the query no longer holds.
		''' </summary>
		Public Sub AggregateClauseReset()

		' This list must name every cache field declared above. A field left out would keep an
		' aggregate parameter that the flush below has removed from the query.
		_MatchID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_GameNo_W = Nothing
		_MatchNo_W = Nothing
		_Round_W = Nothing
		_ID1_W = Nothing
		_ID2_W = Nothing
		_Score1_W = Nothing
		_Score2_W = Nothing
		_Score3_W = Nothing
		_WinID_W = Nothing
		_PlayType_W = Nothing
		_XDID1_W = Nothing
		_XDID2_W = Nothing
		_PlayerID1a_W = Nothing
		_PlayerName1a_W = Nothing
		_CountryID1a_W = Nothing
		_CountryName1a_W = Nothing
		_CountryCode1a_W = Nothing
		_PlayerID1b_W = Nothing
		_PlayerName1b_W = Nothing
		_CountryID1b_W = Nothing
		_CountryName1b_W = Nothing
		_CountryCode1b_W = Nothing
		_PlayerID2a_W = Nothing
		_PlayerName2a_W = Nothing
		_CountryID2a_W = Nothing
		_CountryName2a_W = Nothing
		_CountryCode2a_W = Nothing
		_PlayerID2b_W = Nothing
		_PlayerName2b_W = Nothing
		_CountryID2b_W = Nothing
		_CountryName2b_W = Nothing
		_CountryCode2b_W = Nothing
		_StartDate_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		' Extra aggregate entries made through TearOff have no field. They are removed only by the
		' flush that follows.
		_TournamentName_W = Nothing
			' Runs after the caches are cleared, so both sides start empty together.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The entity whose query receives every aggregate parameter built by this clause.
		''' </summary>
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		''' <summary>
		''' Created on the first read of TearOff and Nothing until then. It is never set back to
		''' Nothing within this class.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter
	End Class	

	#Region "Aggregate Clause Sub-Class TearOff"
	''' <summary>
	''' Nothing until Aggregate is first read. FlushData sets it back to Nothing.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing
	''' <summary>
	''' Built once per entity on first access and kept until FlushData sets it to Nothing.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			' Lazy creation. The clause object exists only once some aggregate is built.
			If _aggregateClause Is Nothing Then
				' Me is passed as the BusinessEntity. Every aggregate entry built through this
				' clause goes to this instance's Query.
				_aggregateClause = New AggregateClause(Me)
			End If
			' The same AggregateClause comes back on every read, so its caches persist until
			' FlushData replaces it.
			Return _aggregateClause
		End Get
	End Property
	#End Region	
	
	#End Region	

	''' <summary>
	''' Both the query source and the mapping name are the view name. The strings in ColumnNames
	''' must match the view's columns exactly, because every parameter, where entry and property
	''' looks its column up by those strings.
	''' </summary>
	Public Sub New()
		' The source the base query reads from.
		Me.QuerySource = "V_MatchesXD"
		' MappingName is set to the same literal as QuerySource. A view rename means changing both
		' strings here.
		Me.MappingName = "V_MatchesXD"
	End Sub

	''' <summary>
	''' The body is only the base call. Rows added this way have no insert command behind them,
	''' because GetInsertCommand returns Nothing.
	''' </summary>
	Public Overrides Sub AddNew()
		' Calls only the base add; no column is given a value here. Until a value is set, each s_
		' getter reads the new row's null columns as String.Empty.
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Drops both clause objects before the base flush. The next Where or Aggregate access then
	''' builds a new clause whose caches are all empty. If the old clauses were kept, their
	''' cached properties would keep returning parameters built before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		' Clears the cached where clause together with all its per-column caches.
		Me._whereClause = Nothing
		' Clears the cached aggregate clause in the same way.
		Me._aggregateClause = Nothing
		' Clears only the two clause references and does not call WhereClauseReset or
		' AggregateClauseReset. Clearing the query's own entries is left to the base FlushData
		' called here.
		MyBase.FlushData()
	End Sub
	
	''' <summary>
	''' Loads through the base query with "AND" as the conjunction for any where parameters
	''' already added. Conditions built earlier through Where therefore still apply. Call
	''' Where.WhereClauseReset first when every row of the view is wanted.
	''' </summary>
	Public Function LoadAll() As Boolean
		' Returns the Boolean from Query.Load unchanged. Example: with entries for TournamentID
		' and Round on the query, only rows that meet both conditions are asked for.
		Return MyBase.Query.Load("AND")
	End Function

	#Region "Parameters"
	''' <summary>
	''' Every column is bound as DbType.String, including the IDs, scores and StartDate. A
	''' filter value is therefore sent as text. How it compares with the stored value depends on
	''' how the view holds that column, not on a numeric or date type chosen here.
	''' </summary>
	Protected class Parameters
		
		''' <summary>
		''' Each read returns a new parameter object. Two where or aggregate entries on the same
		''' column therefore never share one parameter.
		''' </summary>
		Public Shared ReadOnly Property MatchID() As Finisar.SQLite.SQLiteParameter
			Get
				' The parameter takes the column name as its own name, so it lines up with
				' ColumnNames.MatchID.
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MatchID, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' A Shared property, so no entity instance is needed. Because Parameters is a Protected
		''' class, only V_MatchesXD and its derived classes can name it.
		''' </summary>
		Public Shared ReadOnly Property TournamentID() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.TournamentID, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' Builds a new parameter named "Events" with DbType.String on every call.
		''' </summary>
		Public Shared ReadOnly Property Events() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Events, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property GameNo() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.GameNo, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property MatchNo() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.MatchNo, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Round() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Round, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' The ID1 parameter is text-typed, so a numeric-looking value is still passed as a string.
		''' </summary>
		Public Shared ReadOnly Property ID1() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.ID1, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property ID2() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.ID2, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' Score parameters are DbType.String. Any numeric handling of scores happens outside this
		''' class.
		''' </summary>
		Public Shared ReadOnly Property Score1() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Score1, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Score2() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Score2, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property Score3() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.Score3, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' WinID is bound as text, the same type as the ID columns.
		''' </summary>
		Public Shared ReadOnly Property WinID() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.WinID, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayType() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayType, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property XDID1() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.XDID1, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property XDID2() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.XDID2, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' Each player column has its own factory. The parameter name always equals the matching
		''' ColumnNames constant, for example "PlayerID1a".
		''' </summary>
		Public Shared ReadOnly Property PlayerID1a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID1a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName1a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName1a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID1a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName1a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName1a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode1a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode1a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID1b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID1b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName1b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName1b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID1b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID1b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName1b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName1b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode1b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode1b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID2a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID2a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName2a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName2a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID2a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName2a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName2a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode2a() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode2a, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerID2b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID2b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property PlayerName2b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName2b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryID2b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID2b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryName2b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName2b, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property CountryCode2b() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode2b, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' The StartDate parameter is text, so date values reach the query as strings.
		''' </summary>
		Public Shared ReadOnly Property StartDate() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.StartDate, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property HostCountry() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.HostCountry, DbType.String)
			End Get
		End Property
		
		Public Shared ReadOnly Property HostCity() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.HostCity, DbType.String)
			End Get
		End Property
		
		''' <summary>
		''' This is the last factory. A new column needs one here, named by its ColumnNames
		''' constant.
		''' </summary>
		Public Shared ReadOnly Property TournamentName() As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.TournamentName, DbType.String)
			End Get
		End Property
		
	End Class
	#End Region	

	#Region "ColumnNames"
	''' <summary>
	''' Column names as they appear in the view. Each one here is equal to its property name in
	''' PropertyNames. The two lookup functions therefore return their input for every known
	''' name, and Nothing for an unknown one.
	''' </summary>
	Public class ColumnNames
		
		''' <summary>
		''' Public Const strings are compiled into the code that uses them. After changing one,
		''' every assembly that reads it must be rebuilt to see the new value.
		''' </summary>
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const GameNo As String = "GameNo"
		Public Const MatchNo As String = "MatchNo"
		Public Const Round As String = "Round"
		''' <summary>
		''' "ID1" is a column text used directly as a query column name.
		''' </summary>
		Public Const ID1 As String = "ID1"
		Public Const ID2 As String = "ID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinID As String = "WinID"
		Public Const PlayType As String = "PlayType"
		Public Const XDID1 As String = "XDID1"
		Public Const XDID2 As String = "XDID2"
		Public Const PlayerID1a As String = "PlayerID1a"
		Public Const PlayerName1a As String = "PlayerName1a"
		Public Const CountryID1a As String = "CountryID1a"
		Public Const CountryName1a As String = "CountryName1a"
		Public Const CountryCode1a As String = "CountryCode1a"
		Public Const PlayerID1b As String = "PlayerID1b"
		Public Const PlayerName1b As String = "PlayerName1b"
		Public Const CountryID1b As String = "CountryID1b"
		Public Const CountryName1b As String = "CountryName1b"
		Public Const CountryCode1b As String = "CountryCode1b"
		Public Const PlayerID2a As String = "PlayerID2a"
		Public Const PlayerName2a As String = "PlayerName2a"
		Public Const CountryID2a As String = "CountryID2a"
		Public Const CountryName2a As String = "CountryName2a"
		Public Const CountryCode2a As String = "CountryCode2a"
		Public Const PlayerID2b As String = "PlayerID2b"
		Public Const PlayerName2b As String = "PlayerName2b"
		Public Const CountryID2b As String = "CountryID2b"
		Public Const CountryName2b As String = "CountryName2b"
		Public Const CountryCode2b As String = "CountryCode2b"
		''' <summary>
		''' "StartDate" names a column that every part of this class handles as text.
		''' </summary>
		Public Const StartDate As String = "StartDate"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const TournamentName As String = "TournamentName"

		''' <summary>
		''' Shared by all instances. It is built on the first ToPropertyName call and never
		''' rebuilt.
		''' </summary>
		Shared Private ht As Hashtable = Nothing

		''' <summary>
		''' Maps a view column name to the matching property name. Hashtable uses its default
		''' comparer here, so the lookup is case sensitive: "matchid" is not found.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is filled only once. Later calls go straight to the lookup.
			If ht Is Nothing Then

				' A Hashtable with its default comparer, so keys match case-sensitively. It is
				' filled immediately below and kept for every later call.
				ht = new Hashtable
						
				' Inside ColumnNames the bare names are this class's constants, so the keys are
				' column names and the values are property names. Example: ht("Score1") =
				' "Score1".
				ht(MatchID) = PropertyNames.MatchID
				ht(TournamentID) = PropertyNames.TournamentID
				ht(Events) = PropertyNames.Events
				ht(GameNo) = PropertyNames.GameNo
				ht(MatchNo) = PropertyNames.MatchNo
				ht(Round) = PropertyNames.Round
				ht(ID1) = PropertyNames.ID1
				ht(ID2) = PropertyNames.ID2
				ht(Score1) = PropertyNames.Score1
				ht(Score2) = PropertyNames.Score2
				ht(Score3) = PropertyNames.Score3
				ht(WinID) = PropertyNames.WinID
				ht(PlayType) = PropertyNames.PlayType
				ht(XDID1) = PropertyNames.XDID1
				ht(XDID2) = PropertyNames.XDID2
				ht(PlayerID1a) = PropertyNames.PlayerID1a
				ht(PlayerName1a) = PropertyNames.PlayerName1a
				ht(CountryID1a) = PropertyNames.CountryID1a
				ht(CountryName1a) = PropertyNames.CountryName1a
				ht(CountryCode1a) = PropertyNames.CountryCode1a
				ht(PlayerID1b) = PropertyNames.PlayerID1b
				ht(PlayerName1b) = PropertyNames.PlayerName1b
				ht(CountryID1b) = PropertyNames.CountryID1b
				ht(CountryName1b) = PropertyNames.CountryName1b
				ht(CountryCode1b) = PropertyNames.CountryCode1b
				ht(PlayerID2a) = PropertyNames.PlayerID2a
				ht(PlayerName2a) = PropertyNames.PlayerName2a
				ht(CountryID2a) = PropertyNames.CountryID2a
				ht(CountryName2a) = PropertyNames.CountryName2a
				ht(CountryCode2a) = PropertyNames.CountryCode2a
				ht(PlayerID2b) = PropertyNames.PlayerID2b
				ht(PlayerName2b) = PropertyNames.PlayerName2b
				ht(CountryID2b) = PropertyNames.CountryID2b
				ht(CountryName2b) = PropertyNames.CountryName2b
				ht(CountryCode2b) = PropertyNames.CountryCode2b
				ht(StartDate) = PropertyNames.StartDate
				ht(HostCountry) = PropertyNames.HostCountry
				ht(HostCity) = PropertyNames.HostCity
				' This fills the 39th entry, one for each constant in this class. Passing Nothing
				' as columnName makes the Hashtable indexer throw ArgumentNullException instead of
				' returning Nothing.
				ht(TournamentName) = PropertyNames.TournamentName

			End If
			
			' A column name missing from the table comes back as Nothing, with no exception.
			' Callers must handle a Nothing result themselves.
			Return CType(ht(columnName), String)

		End Function
	
	End Class
	#End Region	
	
	#Region "PropertyNames"
	''' <summary>
	''' Property names of the typed String properties below. Here they are identical to the
	''' column names in ColumnNames.
	''' </summary>
	Public class PropertyNames

		''' <summary>
		''' Equal in text to ColumnNames.MatchID. The two lookup tables rely on that pairing for
		''' each of the 39 names.
		''' </summary>
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const GameNo As String = "GameNo"
		Public Const MatchNo As String = "MatchNo"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const ID2 As String = "ID2"
		Public Const Score1 As String = "Score1"
		Public Const Score2 As String = "Score2"
		Public Const Score3 As String = "Score3"
		Public Const WinID As String = "WinID"
		Public Const PlayType As String = "PlayType"
		Public Const XDID1 As String = "XDID1"
		Public Const XDID2 As String = "XDID2"
		Public Const PlayerID1a As String = "PlayerID1a"
		Public Const PlayerName1a As String = "PlayerName1a"
		Public Const CountryID1a As String = "CountryID1a"
		Public Const CountryName1a As String = "CountryName1a"
		Public Const CountryCode1a As String = "CountryCode1a"
		Public Const PlayerID1b As String = "PlayerID1b"
		Public Const PlayerName1b As String = "PlayerName1b"
		Public Const CountryID1b As String = "CountryID1b"
		Public Const CountryName1b As String = "CountryName1b"
		Public Const CountryCode1b As String = "CountryCode1b"
		Public Const PlayerID2a As String = "PlayerID2a"
		Public Const PlayerName2a As String = "PlayerName2a"
		Public Const CountryID2a As String = "CountryID2a"
		Public Const CountryName2a As String = "CountryName2a"
		Public Const CountryCode2a As String = "CountryCode2a"
		Public Const PlayerID2b As String = "PlayerID2b"
		Public Const PlayerName2b As String = "PlayerName2b"
		Public Const CountryID2b As String = "CountryID2b"
		Public Const CountryName2b As String = "CountryName2b"
		Public Const CountryCode2b As String = "CountryCode2b"
		Public Const StartDate As String = "StartDate"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const TournamentName As String = "TournamentName"

		''' <summary>
		''' Separate table from the one in ColumnNames. It is built on the first ToColumnName
		''' call and shared by all instances.
		''' </summary>
		Shared Private ht As Hashtable = Nothing

		''' <summary>
		''' Maps a property name to its view column. The lookup is case sensitive, and an
		''' unknown name yields Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' Filled once. Later calls only look up.
			If ht Is Nothing Then

				' A separate Hashtable from the one in ColumnNames. Filling one table never fills
				' the other.
				ht = new Hashtable
						
				' Inside PropertyNames the bare names are this class's constants, so the keys are
				' property names and the values are column names. Example: ht("Round") = "Round".
				ht(MatchID) = ColumnNames.MatchID
				ht(TournamentID) = ColumnNames.TournamentID
				ht(Events) = ColumnNames.Events
				ht(GameNo) = ColumnNames.GameNo
				ht(MatchNo) = ColumnNames.MatchNo
				ht(Round) = ColumnNames.Round
				ht(ID1) = ColumnNames.ID1
				ht(ID2) = ColumnNames.ID2
				ht(Score1) = ColumnNames.Score1
				ht(Score2) = ColumnNames.Score2
				ht(Score3) = ColumnNames.Score3
				ht(WinID) = ColumnNames.WinID
				ht(PlayType) = ColumnNames.PlayType
				ht(XDID1) = ColumnNames.XDID1
				ht(XDID2) = ColumnNames.XDID2
				ht(PlayerID1a) = ColumnNames.PlayerID1a
				ht(PlayerName1a) = ColumnNames.PlayerName1a
				ht(CountryID1a) = ColumnNames.CountryID1a
				ht(CountryName1a) = ColumnNames.CountryName1a
				ht(CountryCode1a) = ColumnNames.CountryCode1a
				ht(PlayerID1b) = ColumnNames.PlayerID1b
				ht(PlayerName1b) = ColumnNames.PlayerName1b
				ht(CountryID1b) = ColumnNames.CountryID1b
				ht(CountryName1b) = ColumnNames.CountryName1b
				ht(CountryCode1b) = ColumnNames.CountryCode1b
				ht(PlayerID2a) = ColumnNames.PlayerID2a
				ht(PlayerName2a) = ColumnNames.PlayerName2a
				ht(CountryID2a) = ColumnNames.CountryID2a
				ht(CountryName2a) = ColumnNames.CountryName2a
				ht(CountryCode2a) = ColumnNames.CountryCode2a
				ht(PlayerID2b) = ColumnNames.PlayerID2b
				ht(PlayerName2b) = ColumnNames.PlayerName2b
				ht(CountryID2b) = ColumnNames.CountryID2b
				ht(CountryName2b) = ColumnNames.CountryName2b
				ht(CountryCode2b) = ColumnNames.CountryCode2b
				ht(StartDate) = ColumnNames.StartDate
				ht(HostCountry) = ColumnNames.HostCountry
				ht(HostCity) = ColumnNames.HostCity
				' This is the last entry. As with ToPropertyName, a Nothing propertyName throws
				' ArgumentNullException from the Hashtable indexer.
				ht(TournamentName) = ColumnNames.TournamentName

			End If
			
			' A missing property name gives Nothing rather than an exception.
			Return CType(ht(propertyName), String)

		End Function
	
	End Class
	#End Region	
	
	#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ properties, each the column name with an "s_" prefix. Use these when a
	''' member has to be named as text, for example for binding, so the string stays tied to the
	''' property.
	''' </summary>
	Public class StringPropertyNames

		''' <summary>
		''' Each value is "s_" plus the column name. For example, StringPropertyNames.MatchID is
		''' "s_MatchID", the name of the string-form property below.
		''' </summary>
		Public Const MatchID As String = "s_MatchID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Events As String = "s_Events"
		Public Const GameNo As String = "s_GameNo"
		Public Const MatchNo As String = "s_MatchNo"
		Public Const Round As String = "s_Round"
		Public Const ID1 As String = "s_ID1"
		Public Const ID2 As String = "s_ID2"
		''' <summary>
		''' "s_Score1" names the property that reads a null Score1 as String.Empty.
		''' </summary>
		Public Const Score1 As String = "s_Score1"
		Public Const Score2 As String = "s_Score2"
		Public Const Score3 As String = "s_Score3"
		Public Const WinID As String = "s_WinID"
		Public Const PlayType As String = "s_PlayType"
		Public Const XDID1 As String = "s_XDID1"
		Public Const XDID2 As String = "s_XDID2"
		Public Const PlayerID1a As String = "s_PlayerID1a"
		Public Const PlayerName1a As String = "s_PlayerName1a"
		Public Const CountryID1a As String = "s_CountryID1a"
		Public Const CountryName1a As String = "s_CountryName1a"
		Public Const CountryCode1a As String = "s_CountryCode1a"
		Public Const PlayerID1b As String = "s_PlayerID1b"
		Public Const PlayerName1b As String = "s_PlayerName1b"
		Public Const CountryID1b As String = "s_CountryID1b"
		Public Const CountryName1b As String = "s_CountryName1b"
		Public Const CountryCode1b As String = "s_CountryCode1b"
		Public Const PlayerID2a As String = "s_PlayerID2a"
		Public Const PlayerName2a As String = "s_PlayerName2a"
		Public Const CountryID2a As String = "s_CountryID2a"
		Public Const CountryName2a As String = "s_CountryName2a"
		Public Const CountryCode2a As String = "s_CountryCode2a"
		Public Const PlayerID2b As String = "s_PlayerID2b"
		Public Const PlayerName2b As String = "s_PlayerName2b"
		Public Const CountryID2b As String = "s_CountryID2b"
		Public Const CountryName2b As String = "s_CountryName2b"
		Public Const CountryCode2b As String = "s_CountryCode2b"
		''' <summary>
		''' "s_StartDate" names the property that sets StartDate to null when it is given an empty
		''' string.
		''' </summary>
		Public Const StartDate As String = "s_StartDate"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		''' <summary>
		''' This is the last constant. A new s_ property needs a matching "s_" name here.
		''' </summary>
		Public Const TournamentName As String = "s_TournamentName"

	End Class
	#End Region	
	
	#Region "Properties" 
		''' <summary>
		''' Typed properties, one per view column. Every column is typed String, so the typed
		''' and s_ forms return the same kind of value. The setters change only the loaded row,
		''' since the class has no update command.
		''' </summary>
		Public Overridable Property MatchID() As String
			Get
				' Unlike s_MatchID, this getter makes no IsColumnNull check before calling
				' GetString. Code that must handle a null MatchID should use s_MatchID or
				' IsColumnNull.
				Return MyBase.GetString(ColumnNames.MatchID)
			End Get
			Set(ByVal Value As String)
				' The s_MatchID setter also ends here, because it assigns through this property.
				' An override of this setter sees values from both paths.
				MyBase.SetString(ColumnNames.MatchID, Value)
			End Set
		End Property

		''' <summary>
		''' TournamentID reads and writes the current row through the base helpers, using the column
		''' string from ColumnNames.
		''' </summary>
		Public Overridable Property TournamentID() As String
			Get
				Return MyBase.GetString(ColumnNames.TournamentID)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.TournamentID, Value)
			End Set
		End Property

		Public Overridable Property Events() As String
			Get
				Return MyBase.GetString(ColumnNames.Events)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Events, Value)
			End Set
		End Property

		''' <summary>
		''' GameNo is read as a String. Any numeric use needs parsing by the caller.
		''' </summary>
		Public Overridable Property GameNo() As String
			Get
				Return MyBase.GetString(ColumnNames.GameNo)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.GameNo, Value)
			End Set
		End Property

		Public Overridable Property MatchNo() As String
			Get
				Return MyBase.GetString(ColumnNames.MatchNo)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.MatchNo, Value)
			End Set
		End Property

		Public Overridable Property Round() As String
			Get
				Return MyBase.GetString(ColumnNames.Round)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Round, Value)
			End Set
		End Property

		''' <summary>
		''' ID1 is stored and returned as text. Compare it with other ID columns as strings, or
		''' parse both sides.
		''' </summary>
		Public Overridable Property ID1() As String
			Get
				Return MyBase.GetString(ColumnNames.ID1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.ID1, Value)
			End Set
		End Property

		Public Overridable Property ID2() As String
			Get
				Return MyBase.GetString(ColumnNames.ID2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.ID2, Value)
			End Set
		End Property

		''' <summary>
		''' Scores are held as strings here too. Any numeric handling, such as totals or
		''' comparisons, has to parse them first.
		''' </summary>
		Public Overridable Property Score1() As String
			Get
				' Returns the raw Score1 string. As text, "11" sorts before "7", so parse the
				' values before comparing or summing.
				Return MyBase.GetString(ColumnNames.Score1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score1, Value)
			End Set
		End Property

		Public Overridable Property Score2() As String
			Get
				Return MyBase.GetString(ColumnNames.Score2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score2, Value)
			End Set
		End Property

		Public Overridable Property Score3() As String
			Get
				Return MyBase.GetString(ColumnNames.Score3)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.Score3, Value)
			End Set
		End Property

		''' <summary>
		''' Winner value, held as text like the ID columns it would be compared with.
		''' </summary>
		Public Overridable Property WinID() As String
			Get
				' Returns WinID as stored. Comparing it with ID1 or ID2 is a string comparison
				' unless both sides are parsed.
				Return MyBase.GetString(ColumnNames.WinID)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.WinID, Value)
			End Set
		End Property

		Public Overridable Property PlayType() As String
			Get
				Return MyBase.GetString(ColumnNames.PlayType)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayType, Value)
			End Set
		End Property

		Public Overridable Property XDID1() As String
			Get
				Return MyBase.GetString(ColumnNames.XDID1)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.XDID1, Value)
			End Set
		End Property

		Public Overridable Property XDID2() As String
			Get
				Return MyBase.GetString(ColumnNames.XDID2)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.XDID2, Value)
			End Set
		End Property

		Public Overridable Property PlayerID1a() As String
			Get
				' The first of the player-column getters. Each one uses GetString on its own
				' column name.
				Return MyBase.GetString(ColumnNames.PlayerID1a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerID1a, Value)
			End Set
		End Property

		Public Overridable Property PlayerName1a() As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName1a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName1a, Value)
			End Set
		End Property

		Public Overridable Property CountryID1a() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID1a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID1a, Value)
			End Set
		End Property

		Public Overridable Property CountryName1a() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName1a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryName1a, Value)
			End Set
		End Property

		Public Overridable Property CountryCode1a() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode1a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode1a, Value)
			End Set
		End Property

		Public Overridable Property PlayerID1b() As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID1b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerID1b, Value)
			End Set
		End Property

		Public Overridable Property PlayerName1b() As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName1b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName1b, Value)
			End Set
		End Property

		Public Overridable Property CountryID1b() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID1b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID1b, Value)
			End Set
		End Property

		Public Overridable Property CountryName1b() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName1b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryName1b, Value)
			End Set
		End Property

		Public Overridable Property CountryCode1b() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode1b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode1b, Value)
			End Set
		End Property

		Public Overridable Property PlayerID2a() As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID2a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerID2a, Value)
			End Set
		End Property

		Public Overridable Property PlayerName2a() As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName2a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName2a, Value)
			End Set
		End Property

		Public Overridable Property CountryID2a() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID2a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID2a, Value)
			End Set
		End Property

		Public Overridable Property CountryName2a() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName2a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryName2a, Value)
			End Set
		End Property

		Public Overridable Property CountryCode2a() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode2a)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode2a, Value)
			End Set
		End Property

		Public Overridable Property PlayerID2b() As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID2b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerID2b, Value)
			End Set
		End Property

		Public Overridable Property PlayerName2b() As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName2b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName2b, Value)
			End Set
		End Property

		Public Overridable Property CountryID2b() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID2b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryID2b, Value)
			End Set
		End Property

		Public Overridable Property CountryName2b() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName2b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryName2b, Value)
			End Set
		End Property

		Public Overridable Property CountryCode2b() As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode2b)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode2b, Value)
			End Set
		End Property

		''' <summary>
		''' StartDate is held and returned as text. Turning it into a date is up to the caller.
		''' </summary>
		Public Overridable Property StartDate() As String
			Get
				' Returns the StartDate text exactly as the row holds it. No date parsing happens
				' here.
				Return MyBase.GetString(ColumnNames.StartDate)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.StartDate, Value)
			End Set
		End Property

		Public Overridable Property HostCountry() As String
			Get
				Return MyBase.GetString(ColumnNames.HostCountry)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.HostCountry, Value)
			End Set
		End Property

		Public Overridable Property HostCity() As String
			Get
				Return MyBase.GetString(ColumnNames.HostCity)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.HostCity, Value)
			End Set
		End Property

		Public Overridable Property TournamentName() As String
			Get
				Return MyBase.GetString(ColumnNames.TournamentName)
			End Get
			Set(ByVal Value As String)
				' This is the last typed setter. It writes TournamentName into the current row
				' only, since GetUpdateCommand returns Nothing.
				MyBase.SetString(ColumnNames.TournamentName, Value)
			End Set
		End Property


	#End Region  
	
	#Region "String Properties" 

		''' <summary>
		''' String form of MatchID. A null column reads as String.Empty, and setting
		''' String.Empty stores null. A null column and an empty value therefore look the same
		''' through this property.
		''' </summary>
		Public Overridable Property s_MatchID() As String
			Get
				' Checks for null before reading, so GetStringAsString is only ever called on
				' a column that holds a value.
				If Me.IsColumnNull(ColumnNames.MatchID) Then
					' The null branch returns before any base read, so a null column never reaches
					' GetStringAsString.
					Return String.Empty
				Else
					' A non-null MatchID is read through GetStringAsString, the string form of the
					' base accessor.
					Return MyBase.GetStringAsString(ColumnNames.MatchID)
				End If
			End Get
			Set(ByVal Value As string)
				' In Visual Basic, comparing String.Empty with Nothing using = is True.
				' Assigning Nothing therefore also sets the column to null.
				If String.Empty = value Then
					' Example: s_MatchID = "" lands here and nulls the column. A later read of
					' s_MatchID returns String.Empty through the null branch above.
					Me.SetColumnNull(ColumnNames.MatchID)
				Else
					' The converted value goes through the Overridable MatchID setter rather
					' than straight into the row. A derived class that overrides MatchID also
					' sees values assigned through s_MatchID.
					Me.MatchID = MyBase.SetStringAsString(ColumnNames.MatchID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Same null-and-empty rule as s_MatchID. A null TournamentID reads as String.Empty,
		''' and String.Empty or Nothing stores null.
		''' </summary>
		Public Overridable Property s_TournamentID() As String
			Get
				' The same null check as s_MatchID, applied to the "TournamentID" column.
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.TournamentID)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					' Assigning String.Empty or Nothing nulls TournamentID in the row. It does not
					' store an empty string.
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					' Routed through the Overridable TournamentID setter, so overrides of it
					' apply here as well.
					Me.TournamentID = MyBase.SetStringAsString(ColumnNames.TournamentID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Events() As String
			Get
				If Me.IsColumnNull(ColumnNames.Events) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Events)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Events)
				Else
					' The value from SetStringAsString is assigned through the Events property, so
					' any override of Events applies here too.
					Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_GameNo() As String
			Get
				If Me.IsColumnNull(ColumnNames.GameNo) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.GameNo)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.GameNo)
				Else
					Me.GameNo = MyBase.SetStringAsString(ColumnNames.GameNo, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_MatchNo() As String
			Get
				If Me.IsColumnNull(ColumnNames.MatchNo) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.MatchNo)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.MatchNo)
				Else
					Me.MatchNo = MyBase.SetStringAsString(ColumnNames.MatchNo, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Round() As String
			Get
				If Me.IsColumnNull(ColumnNames.Round) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Round)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					' Example: s_Round = "" nulls Round. Reading s_Round then gives String.Empty,
					' while reading Round goes straight to GetString on the null column.
					Me.SetColumnNull(ColumnNames.Round)
				Else
					Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_ID1() As String
			Get
				If Me.IsColumnNull(ColumnNames.ID1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.ID1)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.ID1)
				Else
					' A non-empty value such as "12" goes through SetStringAsString and then into
					' the ID1 setter.
					Me.ID1 = MyBase.SetStringAsString(ColumnNames.ID1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_ID2() As String
			Get
				If Me.IsColumnNull(ColumnNames.ID2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.ID2)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.ID2)
				Else
					Me.ID2 = MyBase.SetStringAsString(ColumnNames.ID2, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' The same empty-and-null rule holds for each score column. A missing score reads as
		''' String.Empty, not as zero.
		''' </summary>
		Public Overridable Property s_Score1() As String
			Get
				If Me.IsColumnNull(ColumnNames.Score1) Then
					Return String.Empty
				Else
					' A stored Score1 is returned as text. Only a null Score1 produces
					' String.Empty.
					Return MyBase.GetStringAsString(ColumnNames.Score1)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score1)
				Else
					' Goes through the Overridable Score1 setter like the other s_ properties.
					Me.Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Score2() As String
			Get
				If Me.IsColumnNull(ColumnNames.Score2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Score2)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Score2)
				Else
					Me.Score2 = MyBase.SetStringAsString(ColumnNames.Score2, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Score3() As String
			Get
				If Me.IsColumnNull(ColumnNames.Score3) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Score3)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					' Clearing Score3 through this setter nulls the column. A score cannot be
					' stored as an empty string this way.
					Me.SetColumnNull(ColumnNames.Score3)
				Else
					Me.Score3 = MyBase.SetStringAsString(ColumnNames.Score3, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_WinID() As String
			Get
				If Me.IsColumnNull(ColumnNames.WinID) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.WinID)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.WinID)
				Else
					' The converted value is assigned through the WinID property, so a derived
					' override of WinID sees it.
					Me.WinID = MyBase.SetStringAsString(ColumnNames.WinID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayType() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayType) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayType)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayType)
				Else
					Me.PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_XDID1() As String
			Get
				If Me.IsColumnNull(ColumnNames.XDID1) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.XDID1)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.XDID1)
				Else
					Me.XDID1 = MyBase.SetStringAsString(ColumnNames.XDID1, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_XDID2() As String
			Get
				If Me.IsColumnNull(ColumnNames.XDID2) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.XDID2)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.XDID2)
				Else
					Me.XDID2 = MyBase.SetStringAsString(ColumnNames.XDID2, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID1a() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID1a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerID1a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID1a)
				Else
					' Each player column's s_ setter routes through its own typed property, here
					' PlayerID1a.
					Me.PlayerID1a = MyBase.SetStringAsString(ColumnNames.PlayerID1a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName1a() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName1a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName1a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName1a)
				Else
					Me.PlayerName1a = MyBase.SetStringAsString(ColumnNames.PlayerName1a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID1a() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID1a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID1a)
				Else
					Me.CountryID1a = MyBase.SetStringAsString(ColumnNames.CountryID1a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName1a() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName1a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryName1a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName1a)
				Else
					Me.CountryName1a = MyBase.SetStringAsString(ColumnNames.CountryName1a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryCode1a() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode1a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryCode1a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode1a)
				Else
					Me.CountryCode1a = MyBase.SetStringAsString(ColumnNames.CountryCode1a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID1b() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID1b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerID1b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID1b)
				Else
					' A non-empty PlayerID1b goes through SetStringAsString and then the
					' PlayerID1b setter.
					Me.PlayerID1b = MyBase.SetStringAsString(ColumnNames.PlayerID1b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName1b() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName1b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName1b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName1b)
				Else
					Me.PlayerName1b = MyBase.SetStringAsString(ColumnNames.PlayerName1b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID1b() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID1b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID1b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID1b)
				Else
					Me.CountryID1b = MyBase.SetStringAsString(ColumnNames.CountryID1b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName1b() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName1b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryName1b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName1b)
				Else
					Me.CountryName1b = MyBase.SetStringAsString(ColumnNames.CountryName1b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryCode1b() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode1b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryCode1b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode1b)
				Else
					Me.CountryCode1b = MyBase.SetStringAsString(ColumnNames.CountryCode1b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID2a() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID2a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerID2a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID2a)
				Else
					' The same routing for the 2a group, through the PlayerID2a setter.
					Me.PlayerID2a = MyBase.SetStringAsString(ColumnNames.PlayerID2a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName2a() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName2a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName2a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName2a)
				Else
					Me.PlayerName2a = MyBase.SetStringAsString(ColumnNames.PlayerName2a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID2a() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID2a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID2a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID2a)
				Else
					Me.CountryID2a = MyBase.SetStringAsString(ColumnNames.CountryID2a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName2a() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName2a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryName2a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName2a)
				Else
					Me.CountryName2a = MyBase.SetStringAsString(ColumnNames.CountryName2a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryCode2a() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode2a) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryCode2a)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode2a)
				Else
					Me.CountryCode2a = MyBase.SetStringAsString(ColumnNames.CountryCode2a, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID2b() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID2b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerID2b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID2b)
				Else
					' The same routing for the 2b group, through the PlayerID2b setter.
					Me.PlayerID2b = MyBase.SetStringAsString(ColumnNames.PlayerID2b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerName2b() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName2b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName2b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName2b)
				Else
					Me.PlayerName2b = MyBase.SetStringAsString(ColumnNames.PlayerName2b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID2b() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID2b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryID2b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID2b)
				Else
					Me.CountryID2b = MyBase.SetStringAsString(ColumnNames.CountryID2b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName2b() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName2b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryName2b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName2b)
				Else
					Me.CountryName2b = MyBase.SetStringAsString(ColumnNames.CountryName2b, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryCode2b() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode2b) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryCode2b)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode2b)
				Else
					Me.CountryCode2b = MyBase.SetStringAsString(ColumnNames.CountryCode2b, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' A null StartDate reads as String.Empty. Code that parses this value must check for
		''' the empty string first.
		''' </summary>
		Public Overridable Property s_StartDate() As String
			Get
				If Me.IsColumnNull(ColumnNames.StartDate) Then
					Return String.Empty
				Else
					' Returns the stored StartDate text. Whether it parses as a date is left to
					' the caller.
					Return MyBase.GetStringAsString(ColumnNames.StartDate)
				End If
			End Get
			Set(ByVal Value As string)
				' Assigning String.Empty or Nothing clears the date to null. It does not store
				' an empty string.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.StartDate)
				Else
					' Passes through the Overridable StartDate setter, so a derived override
					' sees the converted value.
					Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_HostCountry() As String
			Get
				If Me.IsColumnNull(ColumnNames.HostCountry) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.HostCountry)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.HostCountry)
				Else
					' HostCountry follows the same rule: "" or Nothing nulls it, and any other
					' value goes through the typed setter.
					Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_HostCity() As String
			Get
				If Me.IsColumnNull(ColumnNames.HostCity) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.HostCity)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.HostCity)
				Else
					Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_TournamentName() As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.TournamentName)
				End If
			End Get
			Set(ByVal Value As string)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentName)
				Else
					' This is the last s_ setter. A new column's s_ property needs the same
					' null-or-assign pattern and a matching StringPropertyNames constant.
					Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
				End If
			End Set
		End Property


	#End Region  	

	''' <summary>
	''' No insert command is built for this view-backed entity. Update and delete below do the
	''' same.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As System.Data.IDbCommand

		' Callers of GetInsertCommand get Nothing, so any code that runs the returned command must
		' check for it first.
		Return Nothing

	End Function
	
	''' <summary>
	''' No update command. Values changed through the setters stay in the loaded row only.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As System.Data.IDbCommand

		' Returning Nothing here means setters change only the in-memory row. This class builds no
		' command to send those changes to the database.
		Return Nothing

	End Function
	
	''' <summary>
	''' No delete command either, so rows removed in memory are not carried to the database by
	''' this class.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As System.Data.IDbCommand
	
		' Callers of GetDeleteCommand get Nothing. Rows removed in memory have no delete command
		' from this class.
		Return Nothing
		
	End Function
	
End Class
