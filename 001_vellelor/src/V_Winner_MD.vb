' Wraps the SQLite source V_Winner_MD in a dOOdads SQLiteEntity so its 22 columns can be read as
' typed or string properties and filtered through a dynamic query; besides the tournament, match,
' round and win ID columns, two numbered groups each hold an ID plus a and b sets of player and
' country fields. Where and Aggregate return clause objects, cached on the entity, whose
' per-column properties build parameters and register them on the entity's Query before LoadAll
' runs it. ColumnNames, PropertyNames and Parameters supply the shared name strings and typed
' parameters. FlushData discards both clause objects; the insert, update and delete hooks supply
' no command.
Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Every column accessor in this class reads or writes the current row through the SQLiteEntity
''' base, addressing the column by its string in ColumnNames rather than by position.
''' </summary>
Public Class V_Winner_MD
	Inherits SQLiteEntity

#Region "Where Clause"
	''' <summary>
	''' Builds filter conditions for one entity. Each named property hands out a single
	''' WhereParameter per column, created on first read and reused afterwards. Setting the value on
	''' Where.Round twice therefore changes one condition rather than adding two. TearOff is the
	''' route for a second condition on the same column.
	''' </summary>
	Public Class WhereClause

#Region "TearOff's"
		''' <summary>
		''' Unlike the cached properties of WhereClause, every property read here builds a fresh
		''' WhereParameter with the Equal operand and appends it to the entity's query. Reading
		''' TearOff.Round three times registers three separate conditions on Round, each needing its
		''' own value.
		''' </summary>
		Public Class TearOffWhereParameter

			''' <summary>
			''' Keeps the owning clause so each property can reach that clause's entity and its
			''' Query. The clause's private _entity field is reachable here only because this class
			''' is nested inside WhereClause.
			''' </summary>
			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					' Combines the column string, a new typed SQLite parameter and Equal as the
					' starting operand. The object returned below is the one passed to
					' AddWhereParemeter, and callers set its value or operand afterwards.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					' Registration happens inside the getter, so merely reading the property adds
					' a condition to the query even if no value is ever set on it.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' The column string comes from ColumnNames.MatchID and the typed parameter
					' from Parameters.MatchID; both are looked up at each read, not stored.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Round() As WhereParameter
				Get
					' Round is typed DbType.String by Parameters.Round, so with Equal it matches
					' the whole stored text, not a part of it.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID1() As WhereParameter
				Get
					' ID1, like ID2 and the PlayerID columns, gets a DbType.Int64 parameter from
					' Parameters, so its value is compared as a number.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1a() As WhereParameter
				Get
					' Equal requires the entire name to match; partial matching needs a different
					' operand set on the returned parameter.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1a, Parameters.CountryName1a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1b, Parameters.CountryName1b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' The second group (ID2 and the PlayerID2, PlayerName2, CountryName2 and CountryCode2
			''' columns) repeats the first group's pattern column for column.
			''' </summary>
			Public ReadOnly Property ID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2a, Parameters.CountryName2a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2a() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2b, Parameters.CountryName2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2b() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinID() As WhereParameter
				Get
					' Last of the 22 tear-off properties. The set here mirrors ColumnNames one for
					' one, so a new column needs an entry here, a cached property and backing
					' field in WhereClause, and a line in WhereClauseReset.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinID, Parameters.WinID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Owning clause, set once in the constructor and used only to reach its entity's
			''' Query.
			''' </summary>
			Private _clause As WhereClause
		End Class
#End Region

		''' <summary>
		''' On first read the TournamentID condition is created through TearOff, which also
		''' registers it; later reads return that same object until WhereClauseReset clears the
		''' cache.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter
			Get
				' Nothing here means the property was never read or was cleared by
				' WhereClauseReset; in both cases a new parameter is registered with the query.
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property MatchID() As WhereParameter
			Get
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		Public ReadOnly Property Round() As WhereParameter
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
			End Get
		End Property

		''' <summary>
		''' Same caching pattern as TournamentID: one ID1 condition per clause, so for two ranges on
		''' ID1 use TearOff.ID1 twice instead.
		''' </summary>
		Public ReadOnly Property ID1() As WhereParameter
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1a() As WhereParameter
			Get
				If _PlayerID1a_W Is Nothing Then
					_PlayerID1a_W = TearOff.PlayerID1a
				End If
				Return _PlayerID1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1a() As WhereParameter
			Get
				If _PlayerName1a_W Is Nothing Then
					_PlayerName1a_W = TearOff.PlayerName1a
				End If
				Return _PlayerName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryName1a() As WhereParameter
			Get
				If _CountryName1a_W Is Nothing Then
					_CountryName1a_W = TearOff.CountryName1a
				End If
				Return _CountryName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1a() As WhereParameter
			Get
				If _CountryCode1a_W Is Nothing Then
					_CountryCode1a_W = TearOff.CountryCode1a
				End If
				Return _CountryCode1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1b() As WhereParameter
			Get
				If _PlayerID1b_W Is Nothing Then
					_PlayerID1b_W = TearOff.PlayerID1b
				End If
				Return _PlayerID1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1b() As WhereParameter
			Get
				If _PlayerName1b_W Is Nothing Then
					_PlayerName1b_W = TearOff.PlayerName1b
				End If
				Return _PlayerName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryName1b() As WhereParameter
			Get
				If _CountryName1b_W Is Nothing Then
					_CountryName1b_W = TearOff.CountryName1b
				End If
				Return _CountryName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1b() As WhereParameter
			Get
				If _CountryCode1b_W Is Nothing Then
					_CountryCode1b_W = TearOff.CountryCode1b
				End If
				Return _CountryCode1b_W
			End Get
		End Property

		''' <summary>
		''' ID2 keeps its own cached field, separate from ID1, so conditions on the two groups can
		''' be set independently and combined in the query.
		''' </summary>
		Public ReadOnly Property ID2() As WhereParameter
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2a() As WhereParameter
			Get
				If _PlayerID2a_W Is Nothing Then
					_PlayerID2a_W = TearOff.PlayerID2a
				End If
				Return _PlayerID2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2a() As WhereParameter
			Get
				If _PlayerName2a_W Is Nothing Then
					_PlayerName2a_W = TearOff.PlayerName2a
				End If
				Return _PlayerName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryName2a() As WhereParameter
			Get
				If _CountryName2a_W Is Nothing Then
					_CountryName2a_W = TearOff.CountryName2a
				End If
				Return _CountryName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2a() As WhereParameter
			Get
				If _CountryCode2a_W Is Nothing Then
					_CountryCode2a_W = TearOff.CountryCode2a
				End If
				Return _CountryCode2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2b() As WhereParameter
			Get
				If _PlayerID2b_W Is Nothing Then
					_PlayerID2b_W = TearOff.PlayerID2b
				End If
				Return _PlayerID2b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2b() As WhereParameter
			Get
				If _PlayerName2b_W Is Nothing Then
					_PlayerName2b_W = TearOff.PlayerName2b
				End If
				Return _PlayerName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryName2b() As WhereParameter
			Get
				If _CountryName2b_W Is Nothing Then
					_CountryName2b_W = TearOff.CountryName2b
				End If
				Return _CountryName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2b() As WhereParameter
			Get
				If _CountryCode2b_W Is Nothing Then
					_CountryCode2b_W = TearOff.CountryCode2b
				End If
				Return _CountryCode2b_W
			End Get
		End Property

		''' <summary>
		''' WinID is the last cached condition; its field and its line in WhereClauseReset must stay
		''' in step with this property.
		''' </summary>
		Public ReadOnly Property WinID() As WhereParameter
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		''' <summary>
		''' Cache of conditions already registered through the named properties, one field per
		''' column. All start as Nothing, so the first read of each property is the one that
		''' registers its condition.
		''' </summary>
		Private _TournamentID_W As WhereParameter = Nothing
		Private _MatchID_W As WhereParameter = Nothing
		Private _Round_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _PlayerID1a_W As WhereParameter = Nothing
		Private _PlayerName1a_W As WhereParameter = Nothing
		Private _CountryName1a_W As WhereParameter = Nothing
		Private _CountryCode1a_W As WhereParameter = Nothing
		Private _PlayerID1b_W As WhereParameter = Nothing
		Private _PlayerName1b_W As WhereParameter = Nothing
		Private _CountryName1b_W As WhereParameter = Nothing
		Private _CountryCode1b_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _PlayerID2a_W As WhereParameter = Nothing
		Private _PlayerName2a_W As WhereParameter = Nothing
		Private _CountryName2a_W As WhereParameter = Nothing
		Private _CountryCode2a_W As WhereParameter = Nothing
		Private _PlayerID2b_W As WhereParameter = Nothing
		Private _PlayerName2b_W As WhereParameter = Nothing
		Private _CountryName2b_W As WhereParameter = Nothing
		Private _CountryCode2b_W As WhereParameter = Nothing
		Private _WinID_W As WhereParameter = Nothing

		''' <summary>
		''' Clears every cached condition and then the query's where list. Both steps are needed:
		''' flushing only the query would leave the named properties handing out parameters that
		''' were removed from it, and clearing only the cache would leave the old conditions in the
		''' query.
		''' </summary>
		Public Sub WhereClauseReset()

			_TournamentID_W = Nothing
			_MatchID_W = Nothing
			_Round_W = Nothing
			_ID1_W = Nothing
			_PlayerID1a_W = Nothing
			_PlayerName1a_W = Nothing
			_CountryName1a_W = Nothing
			_CountryCode1a_W = Nothing
			_PlayerID1b_W = Nothing
			_PlayerName1b_W = Nothing
			_CountryName1b_W = Nothing
			_CountryCode1b_W = Nothing
			_ID2_W = Nothing
			_PlayerID2a_W = Nothing
			_PlayerName2a_W = Nothing
			_CountryName2a_W = Nothing
			_CountryCode2a_W = Nothing
			_PlayerID2b_W = Nothing
			_PlayerName2b_W = Nothing
			_CountryName2b_W = Nothing
			_CountryCode2b_W = Nothing
			_WinID_W = Nothing
			' Runs after the fields are cleared; the query is reached through the entity given to
			' the constructor.
			Me._entity.Query.FlushWhereParameters()

		End Sub

		''' <summary>
		''' Where passes Me here, so every condition built by this clause lands on the owning
		''' entity's Query.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Backing field for TearOff, Nothing until the first read.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
		''' <summary>
		''' One TearOffWhereParameter serves every read, since it holds only the back reference to
		''' this clause and no conditions of its own.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = New TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' Entity whose Query receives the conditions and is flushed by WhereClauseReset.
		''' </summary>
		Private _entity As BusinessEntity
	End Class

#Region "AggregateParameter TearOff's"
	''' <summary>
	''' Counterpart of WhereClause for aggregate columns. Named properties cache one
	''' AggregateParameter per column, TearOff adds a new one on every read, and
	''' AggregateClauseReset clears both the cache and the query's aggregate list.
	''' </summary>
	Public Class AggregateClause

		''' <summary>
		''' Aggregate passes Me here, tying every aggregate parameter to the owning entity's Query.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

		''' <summary>
		''' Every property here builds a new AggregateParameter and registers it immediately, so
		''' each read adds one more aggregate entry on that column.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property TournamentID() As AggregateParameter
				Get
					' Only the column string and the typed parameter are supplied; unlike the
					' where conditions, no operand is passed to the constructor.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					' Registered with AddAggregateParameter rather than AddWhereParemeter, and
					' later removed by FlushAggregateParameters in AggregateClauseReset.
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property MatchID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Round() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Round, Parameters.Round)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID1() As AggregateParameter
				Get
					' ID1 again takes its Int64 parameter from Parameters; the parameter type
					' follows the column, not whether it is used in a where or an aggregate.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID1, Parameters.ID1)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1a, Parameters.CountryName1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName1b, Parameters.CountryName1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID2() As AggregateParameter
				Get
					' The second group's aggregate properties follow the first group's exactly,
					' differing only in column string and parameter.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID2, Parameters.ID2)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2a, Parameters.CountryName2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2a() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName2b, Parameters.CountryName2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2b() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinID() As AggregateParameter
				Get
					' WinID closes the list; adding a column means adding it here, in the cached
					' property list, its field and AggregateClauseReset.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinID, Parameters.WinID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Owning clause; its private _entity is reachable because this class is nested in
			''' AggregateClause.
			''' </summary>
			Private _clause As AggregateClause
		End Class

		''' <summary>
		''' Created through TearOff on first read and cached, so repeated reads of
		''' Aggregate.TournamentID refer to one registered entry.
		''' </summary>
		Public ReadOnly Property TournamentID() As AggregateParameter
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				If _MatchID_W Is Nothing Then
					_MatchID_W = TearOff.MatchID
				End If
				Return _MatchID_W
			End Get
		End Property

		Public ReadOnly Property Round() As AggregateParameter
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
			End Get
		End Property

		''' <summary>
		''' Same single-entry caching as TournamentID; reading Aggregate.ID1 many times still
		''' registers it once until the next reset.
		''' </summary>
		Public ReadOnly Property ID1() As AggregateParameter
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1a() As AggregateParameter
			Get
				If _PlayerID1a_W Is Nothing Then
					_PlayerID1a_W = TearOff.PlayerID1a
				End If
				Return _PlayerID1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1a() As AggregateParameter
			Get
				If _PlayerName1a_W Is Nothing Then
					_PlayerName1a_W = TearOff.PlayerName1a
				End If
				Return _PlayerName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryName1a() As AggregateParameter
			Get
				If _CountryName1a_W Is Nothing Then
					_CountryName1a_W = TearOff.CountryName1a
				End If
				Return _CountryName1a_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1a() As AggregateParameter
			Get
				If _CountryCode1a_W Is Nothing Then
					_CountryCode1a_W = TearOff.CountryCode1a
				End If
				Return _CountryCode1a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1b() As AggregateParameter
			Get
				If _PlayerID1b_W Is Nothing Then
					_PlayerID1b_W = TearOff.PlayerID1b
				End If
				Return _PlayerID1b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName1b() As AggregateParameter
			Get
				If _PlayerName1b_W Is Nothing Then
					_PlayerName1b_W = TearOff.PlayerName1b
				End If
				Return _PlayerName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryName1b() As AggregateParameter
			Get
				If _CountryName1b_W Is Nothing Then
					_CountryName1b_W = TearOff.CountryName1b
				End If
				Return _CountryName1b_W
			End Get
		End Property

		Public ReadOnly Property CountryCode1b() As AggregateParameter
			Get
				If _CountryCode1b_W Is Nothing Then
					_CountryCode1b_W = TearOff.CountryCode1b
				End If
				Return _CountryCode1b_W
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

		Public ReadOnly Property PlayerID2a() As AggregateParameter
			Get
				If _PlayerID2a_W Is Nothing Then
					_PlayerID2a_W = TearOff.PlayerID2a
				End If
				Return _PlayerID2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2a() As AggregateParameter
			Get
				If _PlayerName2a_W Is Nothing Then
					_PlayerName2a_W = TearOff.PlayerName2a
				End If
				Return _PlayerName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryName2a() As AggregateParameter
			Get
				If _CountryName2a_W Is Nothing Then
					_CountryName2a_W = TearOff.CountryName2a
				End If
				Return _CountryName2a_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2a() As AggregateParameter
			Get
				If _CountryCode2a_W Is Nothing Then
					_CountryCode2a_W = TearOff.CountryCode2a
				End If
				Return _CountryCode2a_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2b() As AggregateParameter
			Get
				If _PlayerID2b_W Is Nothing Then
					_PlayerID2b_W = TearOff.PlayerID2b
				End If
				Return _PlayerID2b_W
			End Get
		End Property

		Public ReadOnly Property PlayerName2b() As AggregateParameter
			Get
				If _PlayerName2b_W Is Nothing Then
					_PlayerName2b_W = TearOff.PlayerName2b
				End If
				Return _PlayerName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryName2b() As AggregateParameter
			Get
				If _CountryName2b_W Is Nothing Then
					_CountryName2b_W = TearOff.CountryName2b
				End If
				Return _CountryName2b_W
			End Get
		End Property

		Public ReadOnly Property CountryCode2b() As AggregateParameter
			Get
				If _CountryCode2b_W Is Nothing Then
					_CountryCode2b_W = TearOff.CountryCode2b
				End If
				Return _CountryCode2b_W
			End Get
		End Property

		''' <summary>
		''' Last cached aggregate property; its field is cleared along with the others in
		''' AggregateClauseReset.
		''' </summary>
		Public ReadOnly Property WinID() As AggregateParameter
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		''' <summary>
		''' One cached aggregate entry per column, all Nothing until first read or after
		''' AggregateClauseReset.
		''' </summary>
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _MatchID_W As AggregateParameter = Nothing
		Private _Round_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _PlayerID1a_W As AggregateParameter = Nothing
		Private _PlayerName1a_W As AggregateParameter = Nothing
		Private _CountryName1a_W As AggregateParameter = Nothing
		Private _CountryCode1a_W As AggregateParameter = Nothing
		Private _PlayerID1b_W As AggregateParameter = Nothing
		Private _PlayerName1b_W As AggregateParameter = Nothing
		Private _CountryName1b_W As AggregateParameter = Nothing
		Private _CountryCode1b_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _PlayerID2a_W As AggregateParameter = Nothing
		Private _PlayerName2a_W As AggregateParameter = Nothing
		Private _CountryName2a_W As AggregateParameter = Nothing
		Private _CountryCode2a_W As AggregateParameter = Nothing
		Private _PlayerID2b_W As AggregateParameter = Nothing
		Private _PlayerName2b_W As AggregateParameter = Nothing
		Private _CountryName2b_W As AggregateParameter = Nothing
		Private _CountryCode2b_W As AggregateParameter = Nothing
		Private _WinID_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached entries and the query's aggregate list together, for the same reason
		''' as WhereClauseReset: either step alone leaves the cache and the query out of step.
		''' </summary>
		Public Sub AggregateClauseReset()

			_TournamentID_W = Nothing
			_MatchID_W = Nothing
			_Round_W = Nothing
			_ID1_W = Nothing
			_PlayerID1a_W = Nothing
			_PlayerName1a_W = Nothing
			_CountryName1a_W = Nothing
			_CountryCode1a_W = Nothing
			_PlayerID1b_W = Nothing
			_PlayerName1b_W = Nothing
			_CountryName1b_W = Nothing
			_CountryCode1b_W = Nothing
			_ID2_W = Nothing
			_PlayerID2a_W = Nothing
			_PlayerName2a_W = Nothing
			_CountryName2a_W = Nothing
			_CountryCode2a_W = Nothing
			_PlayerID2b_W = Nothing
			_PlayerName2b_W = Nothing
			_CountryName2b_W = Nothing
			_CountryCode2b_W = Nothing
			_WinID_W = Nothing
			' Flushes only aggregate parameters; where conditions registered through Where stay in
			' place.
			Me._entity.Query.FlushAggregateParameters()

		End Sub

		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
		''' <summary>
		''' Single tear-off object per clause, created lazily; it carries no state beyond the clause
		''' reference.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = New TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property
	End Class
#End Region

	''' <summary>
	''' Created on first read with Me as its entity and kept until FlushData drops it.
	''' </summary>
	Public ReadOnly Property Aggregate As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
			Return _aggregateClause
		End Get
	End Property

	''' <summary>
	''' Both clause objects start as Nothing and are rebuilt by Where and Aggregate after FlushData
	''' sets them back to Nothing.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	Private _aggregateClause As AggregateClause = Nothing
	''' <summary>
	''' Lazily created and reused, so Where.Round read in two places refers to one cached condition
	''' on one clause.
	''' </summary>
	Public ReadOnly Property Where As WhereClause
		Get
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
			Return _whereClause
		End Get
	End Property
#End Region

	''' <summary>
	''' Both the source the query reads from and the name used for mapping are the same string,
	''' V_Winner_MD.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Winner_MD"
		Me.MappingName = "V_Winner_MD"
	End Sub

	''' <summary>
	''' Only calls the base implementation and adds nothing of its own.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Drops both clause objects before the base flush, so the next Where or Aggregate read builds
	''' a fresh clause with an empty cache instead of handing back parameters cached before the
	''' flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub

	''' <summary>
	''' Runs the entity's dynamic query with "AND" as the conjunction joining conditions registered
	''' through Where or Where.TearOff before this call; with none registered the load has no
	''' filter. Returns the Boolean result of Load.
	''' </summary>
	Public Function LoadAll() As Boolean

		Return MyBase.Query.Load("AND")

	End Function

#Region "Parameters"
	''' <summary>
	''' Each property returns a new SQLiteParameter on every read, so no parameter object is shared
	''' between two conditions. The DbType is Int64 for the ID columns and String for round, names
	''' and codes.
	''' </summary>
	Protected Class Parameters

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				' The parameter is named after the column string, TournamentID, which reads the
				' same as the property name.
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				' This parameter's name is written as a literal here rather than taken from
				' ColumnNames, so renaming the column constant does not change it.
				Return New SQLiteParameter("MatchID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Round As SQLiteParameter
			Get
				' Round is the only column outside the player and country groups that is text,
				' hence DbType.String.
				Return New SQLiteParameter(ColumnNames.Round, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1a, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode1a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode1a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1b, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName1b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode1b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode1b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID2, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2a, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode2a, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2b, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName2b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode2b As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode2b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinID As SQLiteParameter
			Get
				' Like MatchID, named by a literal rather than by ColumnNames.WinID.
				Return New SQLiteParameter("WinID", DbType.Int64)
			End Get
		End Property

	End Class
#End Region

#Region "ColumnNames"
	''' <summary>
	''' Column strings as the data source names them. Most equal the property names, but MatchID and
	''' WinID begin in lower case here ("matchID", "winID"), so the two lookup tables below are not
	''' identity maps for those entries.
	''' </summary>
	Public Class ColumnNames

		Public Const TournamentID As String = "TournamentID"
		Public Const MatchID As String = "matchID"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID1a As String = "PlayerID1a"
		Public Const PlayerName1a As String = "PlayerName1a"
		Public Const CountryName1a As String = "CountryName1a"
		Public Const CountryCode1a As String = "CountryCode1a"
		Public Const PlayerID1b As String = "PlayerID1b"
		Public Const PlayerName1b As String = "PlayerName1b"
		Public Const CountryName1b As String = "CountryName1b"
		Public Const CountryCode1b As String = "CountryCode1b"
		Public Const ID2 As String = "ID2"
		Public Const PlayerID2a As String = "PlayerID2a"
		Public Const PlayerName2a As String = "PlayerName2a"
		Public Const CountryName2a As String = "CountryName2a"
		Public Const CountryCode2a As String = "CountryCode2a"
		Public Const PlayerID2b As String = "PlayerID2b"
		Public Const PlayerName2b As String = "PlayerName2b"
		Public Const CountryName2b As String = "CountryName2b"
		Public Const CountryCode2b As String = "CountryCode2b"
		Public Const WinID As String = "winID"

		''' <summary>
		''' Translates a column string to its property name through a shared Hashtable built on the
		''' first call. Example: "matchID" gives "MatchID". Hashtable keys compare case-sensitively
		''' by default, so "MatchID" is not a key; the missing entry is Nothing and CType returns
		''' Nothing, as it does for any unknown name.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' ht is Shared, so the table is built once and then reused by every instance and call.
			If ht Is Nothing Then

				ht = New Hashtable

				' TournamentID maps to the column constant itself, which has the same text as the
				' property name.
				ht(TournamentID) = TournamentID
				ht(MatchID) = vellelor.V_Winner_MD.PropertyNames.MatchID
				ht(Round) = vellelor.V_Winner_MD.PropertyNames.Round
				ht(ID1) = vellelor.V_Winner_MD.PropertyNames.ID1
				ht(PlayerID1a) = vellelor.V_Winner_MD.PropertyNames.PlayerID1a
				ht(PlayerName1a) = vellelor.V_Winner_MD.PropertyNames.PlayerName1a
				ht(CountryName1a) = vellelor.V_Winner_MD.PropertyNames.CountryName1a
				ht(CountryCode1a) = vellelor.V_Winner_MD.PropertyNames.CountryCode1a
				ht(PlayerID1b) = vellelor.V_Winner_MD.PropertyNames.PlayerID1b
				ht(PlayerName1b) = vellelor.V_Winner_MD.PropertyNames.PlayerName1b
				ht(CountryName1b) = vellelor.V_Winner_MD.PropertyNames.CountryName1b
				ht(CountryCode1b) = vellelor.V_Winner_MD.PropertyNames.CountryCode1b
				ht(ID2) = vellelor.V_Winner_MD.PropertyNames.ID2
				ht(PlayerID2a) = vellelor.V_Winner_MD.PropertyNames.PlayerID2a
				ht(PlayerName2a) = vellelor.V_Winner_MD.PropertyNames.PlayerName2a
				ht(CountryName2a) = vellelor.V_Winner_MD.PropertyNames.CountryName2a
				ht(CountryCode2a) = vellelor.V_Winner_MD.PropertyNames.CountryCode2a
				ht(PlayerID2b) = vellelor.V_Winner_MD.PropertyNames.PlayerID2b
				ht(PlayerName2b) = vellelor.V_Winner_MD.PropertyNames.PlayerName2b
				ht(CountryName2b) = vellelor.V_Winner_MD.PropertyNames.CountryName2b
				ht(CountryCode2b) = vellelor.V_Winner_MD.PropertyNames.CountryCode2b
				ht(WinID) = vellelor.V_Winner_MD.PropertyNames.WinID

			End If

			Return CType(ht(columnName), String)

		End Function


		''' <summary>
		''' Lazily filled column-to-property table, Nothing until ToPropertyName first runs.
		''' </summary>
		Shared Private ht As Hashtable = Nothing
	End Class
#End Region

#Region "PropertyNames"
	''' <summary>
	''' Property names used by code that addresses members by string, such as binding; they differ
	''' from ColumnNames only for MatchID and WinID.
	''' </summary>
	Public Class PropertyNames

		Public Const TournamentID As String = "TournamentID"
		Public Const MatchID As String = "MatchID"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const PlayerID1a As String = "PlayerID1a"
		Public Const PlayerName1a As String = "PlayerName1a"
		Public Const CountryName1a As String = "CountryName1a"
		Public Const CountryCode1a As String = "CountryCode1a"
		Public Const PlayerID1b As String = "PlayerID1b"
		Public Const PlayerName1b As String = "PlayerName1b"
		Public Const CountryName1b As String = "CountryName1b"
		Public Const CountryCode1b As String = "CountryCode1b"
		Public Const ID2 As String = "ID2"
		Public Const PlayerID2a As String = "PlayerID2a"
		Public Const PlayerName2a As String = "PlayerName2a"
		Public Const CountryName2a As String = "CountryName2a"
		Public Const CountryCode2a As String = "CountryCode2a"
		Public Const PlayerID2b As String = "PlayerID2b"
		Public Const PlayerName2b As String = "PlayerName2b"
		Public Const CountryName2b As String = "CountryName2b"
		Public Const CountryCode2b As String = "CountryCode2b"
		Public Const WinID As String = "WinID"

		''' <summary>
		''' Reverse of ToPropertyName with its own shared table. Example: "WinID" gives "winID" and
		''' "MatchID" gives "matchID"; any other case, such as "winid", is not a key and returns
		''' Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then

				ht = New Hashtable

				ht(TournamentID) = vellelor.V_Winner_MD.ColumnNames.TournamentID
				ht(MatchID) = vellelor.V_Winner_MD.ColumnNames.MatchID
				ht(Round) = vellelor.V_Winner_MD.ColumnNames.Round
				ht(ID1) = vellelor.V_Winner_MD.ColumnNames.ID1
				ht(PlayerID1a) = vellelor.V_Winner_MD.ColumnNames.PlayerID1a
				ht(PlayerName1a) = vellelor.V_Winner_MD.ColumnNames.PlayerName1a
				ht(CountryName1a) = vellelor.V_Winner_MD.ColumnNames.CountryName1a
				ht(CountryCode1a) = vellelor.V_Winner_MD.ColumnNames.CountryCode1a
				ht(PlayerID1b) = vellelor.V_Winner_MD.ColumnNames.PlayerID1b
				ht(PlayerName1b) = vellelor.V_Winner_MD.ColumnNames.PlayerName1b
				ht(CountryName1b) = vellelor.V_Winner_MD.ColumnNames.CountryName1b
				ht(CountryCode1b) = vellelor.V_Winner_MD.ColumnNames.CountryCode1b
				ht(ID2) = vellelor.V_Winner_MD.ColumnNames.ID2
				ht(PlayerID2a) = vellelor.V_Winner_MD.ColumnNames.PlayerID2a
				ht(PlayerName2a) = vellelor.V_Winner_MD.ColumnNames.PlayerName2a
				ht(CountryName2a) = vellelor.V_Winner_MD.ColumnNames.CountryName2a
				ht(CountryCode2a) = vellelor.V_Winner_MD.ColumnNames.CountryCode2a
				ht(PlayerID2b) = vellelor.V_Winner_MD.ColumnNames.PlayerID2b
				ht(PlayerName2b) = vellelor.V_Winner_MD.ColumnNames.PlayerName2b
				ht(CountryName2b) = vellelor.V_Winner_MD.ColumnNames.CountryName2b
				ht(CountryCode2b) = vellelor.V_Winner_MD.ColumnNames.CountryCode2b
				ht(WinID) = vellelor.V_Winner_MD.ColumnNames.WinID

			End If

			Return CType(ht(propertyName), String)

		End Function

		''' <summary>
		''' Lazily filled property-to-column table, separate from the one in ColumnNames.
		''' </summary>
		Shared Private ht As Hashtable = Nothing

	End Class
#End Region

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ string properties further down, each the property name with an "s_" prefix,
	''' for code that binds to those properties by name.
	''' </summary>
	Public Class StringPropertyNames
		Public Const TournamentID As String = "s_TournamentID"
		Public Const MatchID As String = "s_MatchID"
		Public Const Round As String = "s_Round"
		Public Const ID1 As String = "s_ID1"
		Public Const PlayerID1a As String = "s_PlayerID1a"
		Public Const PlayerName1a As String = "s_PlayerName1a"
		Public Const CountryName1a As String = "s_CountryName1a"
		Public Const CountryCode1a As String = "s_CountryCode1a"
		Public Const PlayerID1b As String = "s_PlayerID1b"
		Public Const PlayerName1b As String = "s_PlayerName1b"
		Public Const CountryName1b As String = "s_CountryName1b"
		Public Const CountryCode1b As String = "s_CountryCode1b"
		Public Const ID2 As String = "s_ID2"
		Public Const PlayerID2a As String = "s_PlayerID2a"
		Public Const PlayerName2a As String = "s_PlayerName2a"
		Public Const CountryName2a As String = "s_CountryName2a"
		Public Const CountryCode2a As String = "s_CountryCode2a"
		Public Const PlayerID2b As String = "s_PlayerID2b"
		Public Const PlayerName2b As String = "s_PlayerName2b"
		Public Const CountryName2b As String = "s_CountryName2b"
		Public Const CountryCode2b As String = "s_CountryCode2b"
		Public Const WinID As String = "s_WinID"
	End Class
#End Region

#Region "Properties"
	''' <summary>
	''' Typed accessors read and write the current row by column string through the base GetLong and
	''' SetLong. Their behaviour on a null column is left to the base, so use the s_ form or
	''' IsColumnNull where a column may be null.
	''' </summary>
	Public Overridable Property TournamentID As Int64
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property

	Public Overridable Property MatchID As Int64
		Get
			Return MyBase.GetLong(ColumnNames.MatchID)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.MatchID, Value)
		End Set
	End Property

	''' <summary>
	''' Round is text, so it uses GetString and SetString rather than the long accessors used for
	''' the ID columns.
	''' </summary>
	Public Overridable Property Round As String
		Get
			Return MyBase.GetString(ColumnNames.Round)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Round, Value)
		End Set
	End Property

	''' <summary>
	''' Reads and writes ID1 through the ColumnNames string, so a renamed column only needs its
	''' constant changed.
	''' </summary>
	Public Overridable Property ID1 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.ID1)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.ID1, Value)
		End Set
	End Property

	Public Overridable Property PlayerID1a As Int64
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1a)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.PlayerID1a, Value)
		End Set
	End Property

	Public Overridable Property PlayerName1a As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1a, Value)
		End Set
	End Property

	Public Overridable Property CountryName1a As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1a, Value)
		End Set
	End Property

	Public Overridable Property CountryCode1a As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode1a, Value)
		End Set
	End Property

	Public Overridable Property PlayerID1b As Int64
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1b)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.PlayerID1b, Value)
		End Set
	End Property

	Public Overridable Property PlayerName1b As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1b, Value)
		End Set
	End Property

	Public Overridable Property CountryName1b As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1b, Value)
		End Set
	End Property

	Public Overridable Property CountryCode1b As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode1b, Value)
		End Set
	End Property

	Public Overridable Property ID2 As Int64
		Get
			Return MyBase.GetLong(ColumnNames.ID2)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.ID2, Value)
		End Set
	End Property

	Public Overridable Property PlayerID2a As Int64
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2a)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.PlayerID2a, Value)
		End Set
	End Property

	Public Overridable Property PlayerName2a As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2a, Value)
		End Set
	End Property

	Public Overridable Property CountryName2a As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2a, Value)
		End Set
	End Property

	Public Overridable Property CountryCode2a As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2a)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode2a, Value)
		End Set
	End Property

	Public Overridable Property PlayerID2b As Int64
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2b)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.PlayerID2b, Value)
		End Set
	End Property

	Public Overridable Property PlayerName2b As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2b, Value)
		End Set
	End Property

	Public Overridable Property CountryName2b As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2b, Value)
		End Set
	End Property

	Public Overridable Property CountryCode2b As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2b)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode2b, Value)
		End Set
	End Property

	''' <summary>
	''' WinID uses ColumnNames.WinID, "winID", so the row is addressed by the lower-case column
	''' string, not by the property name.
	''' </summary>
	Public Overridable Property WinID As Int64
		Get
			Return MyBase.GetLong(ColumnNames.WinID)
		End Get
		Set(ByVal Value As Int64)
			MyBase.SetLong(ColumnNames.WinID, Value)
		End Set
	End Property


#End Region

#Region "String Properties"

	''' <summary>
	''' String form of TournamentID: a null column reads as the empty string, and writing the empty
	''' string stores null rather than a number, so "" round-trips as null. Any other text goes
	''' through SetLongAsString, and its result is written through the typed TournamentID property.
	''' </summary>
	Public Overridable Property s_TournamentID As String
		Get
			' Checking for null first keeps GetLongAsString from being asked to format a null
			' column.
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.TournamentID)
			End If
		End Get
		Set(ByVal Value As String)
			' Only the empty string is treated as null; VB's = also counts Nothing as equal to "",
			' so assigning Nothing clears the column too.
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				' Example: s_TournamentID = "17" hands "17" to SetLongAsString and stores what it
				' returns via the typed setter; how text that is not a number is handled is left
				' to that base method.
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_MatchID As String
		Get
			If Me.IsColumnNull(ColumnNames.MatchID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.MatchID)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.MatchID)
			Else
				Me.MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String columns use GetStringAsString and SetStringAsString, so an empty Round can't be
	''' stored as text: writing "" sets the column null.
	''' </summary>
	Public Overridable Property s_Round As String
		Get
			If Me.IsColumnNull(ColumnNames.Round) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Round)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Round)
			Else
				Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same null rule as s_TournamentID, applied to ID1: "" nulls the column and a null column
	''' reads back as "".
	''' </summary>
	Public Overridable Property s_ID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.ID1) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.ID1)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.ID1)
			Else
				Me.ID1 = MyBase.SetLongAsString(ColumnNames.ID1, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID1a As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1a) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID1a)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerID1a)
			Else
				Me.PlayerID1a = MyBase.SetLongAsString(ColumnNames.PlayerID1a, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' A player name of "" cannot be kept as empty text; it becomes null and reads back as "".
	''' </summary>
	Public Overridable Property s_PlayerName1a As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName1a)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerName1a)
			Else
				Me.PlayerName1a = MyBase.SetStringAsString(ColumnNames.PlayerName1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName1a As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1a)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryName1a)
			Else
				Me.CountryName1a = MyBase.SetStringAsString(ColumnNames.CountryName1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode1a As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1a)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryCode1a)
			Else
				Me.CountryCode1a = MyBase.SetStringAsString(ColumnNames.CountryCode1a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID1b As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1b) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID1b)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerID1b)
			Else
				Me.PlayerID1b = MyBase.SetLongAsString(ColumnNames.PlayerID1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName1b As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName1b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName1b)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerName1b)
			Else
				Me.PlayerName1b = MyBase.SetStringAsString(ColumnNames.PlayerName1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName1b As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName1b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName1b)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryName1b)
			Else
				Me.CountryName1b = MyBase.SetStringAsString(ColumnNames.CountryName1b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode1b As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode1b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1b)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryCode1b)
			Else
				Me.CountryCode1b = MyBase.SetStringAsString(ColumnNames.CountryCode1b, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' ID2 follows the same pattern as ID1, so the two groups behave identically when cleared with
	''' "".
	''' </summary>
	Public Overridable Property s_ID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.ID2) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.ID2)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.ID2)
			Else
				Me.ID2 = MyBase.SetLongAsString(ColumnNames.ID2, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID2a As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2a) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID2a)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerID2a)
			Else
				Me.PlayerID2a = MyBase.SetLongAsString(ColumnNames.PlayerID2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName2a As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName2a)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerName2a)
			Else
				Me.PlayerName2a = MyBase.SetStringAsString(ColumnNames.PlayerName2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName2a As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2a)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryName2a)
			Else
				Me.CountryName2a = MyBase.SetStringAsString(ColumnNames.CountryName2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode2a As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2a) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2a)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryCode2a)
			Else
				Me.CountryCode2a = MyBase.SetStringAsString(ColumnNames.CountryCode2a, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerID2b As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2b) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID2b)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerID2b)
			Else
				Me.PlayerID2b = MyBase.SetLongAsString(ColumnNames.PlayerID2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_PlayerName2b As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName2b)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerName2b)
			Else
				Me.PlayerName2b = MyBase.SetStringAsString(ColumnNames.PlayerName2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryName2b As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName2b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName2b)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryName2b)
			Else
				Me.CountryName2b = MyBase.SetStringAsString(ColumnNames.CountryName2b, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_CountryCode2b As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2b) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2b)
			End If
		End Get
		Set(ByVal Value As String)
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryCode2b)
			Else
				Me.CountryCode2b = MyBase.SetStringAsString(ColumnNames.CountryCode2b, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Last string property; writing "" nulls WinID, other text passes through SetLongAsString and
	''' then the typed WinID setter.
	''' </summary>
	Public Overridable Property s_WinID As String
		Get
			If Me.IsColumnNull(ColumnNames.WinID) Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString(ColumnNames.WinID)
			End If
		End Get
		Set(ByVal Value As String)
			' String.Empty and Nothing both take this branch, so there is no way to pass a blank
			' value on to SetLongAsString.
			If Value = String.Empty Then
				Me.SetColumnNull(ColumnNames.WinID)
			Else
				Me.WinID = MyBase.SetLongAsString(ColumnNames.WinID, Value)
			End If
		End Set
	End Property


#End Region

	''' <summary>
	''' No insert command is supplied for V_Winner_MD; the update and delete hooks below do the
	''' same, so the entity has no SQL of its own for writing rows back.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' Returns Nothing, as the insert hook does.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' Returns Nothing, matching the insert and update hooks.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
	End Function


End Class
