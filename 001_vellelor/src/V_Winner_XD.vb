Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' A read-only entity over the view V_Winner_XD. Columns ending in 1a and 1b describe the two
''' players of side 1, and those ending in 2a and 2b the players of side 2. Every column is handled
''' as a string.
''' </summary>
Public Class V_Winner_XD
    Inherits SQLiteEntity

#Region "Where Clause"
    ''' <summary>
    ''' Collects filter conditions for the owning entity's query. Each column has a cached property
    ''' that adds its condition once, plus a TearOff version that adds a new condition on every
    ''' access.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity is not checked here, so a Nothing entity fails only when the first condition
        ''' is added to its query.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

        ''' <summary>
        ''' Created on first use and then kept, so all tear-off properties share this clause and,
        ''' through it, the entity's query.
        ''' </summary>
        Public ReadOnly Property TearOff() As TearOffWhereParameter
            Get
                If _tearOff Is Nothing Then
                    _tearOff = New TearOffWhereParameter(Me)
                End If
                Return _tearOff
            End Get
        End Property

#Region "TearOff's"
        ''' <summary>
        ''' Every property here adds a parameter to the query as a side effect of being read.
        ''' Evaluating one in a debugger watch therefore changes the query too.
        ''' </summary>
        Public Class TearOffWhereParameter

            Public Sub New(ByVal clause As WhereClause)
                Me._clause = clause
            End Sub

		''' <summary>
		''' Every access builds a new WhereParameter and adds it to the query, so reading this
		''' property twice adds two conditions on TournamentID. Keep the returned object and set its
		''' value on that one.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID)
				' The condition is added before the caller has set any value, so reading this
				' property and ignoring the result still leaves a condition on TournamentID in the
				' query's where list.
				Me._clause._entity.Query.AddWhereParemeter(where)
				' The object returned is the one just passed to AddWhereParemeter, so the caller
				' sets the comparison value on the very condition the query holds.
				Return where
			End Get
		End Property
		Public ReadOnly Property MatchID() As WhereParameter
			Get
				' These are the same steps as TournamentID. The condition is keyed by
				' ColumnNames.MatchID, which is spelt "matchID" rather than like the property.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property Round() As WhereParameter
			Get
				' For a range on Round, read TearOff.Round twice and set one bound on each
				' returned parameter. The query then holds two conditions on Round, and LoadAll
				' joins them with AND.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property ID1() As WhereParameter
			Get
				' Each read adds a separate condition on ID1. Nothing here checks whether ID1
				' already has one, so duplicates are kept as they are.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.ID1, Parameters.ID1)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property PlayerID1a() As WhereParameter
			Get
				' Reading Where.PlayerID1a and then TearOff.PlayerID1a gives two conditions on
				' PlayerID1a. The cached property calls this getter only on its first read, and
				' this call is independent of that cache.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1a, Parameters.PlayerID1a)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property PlayerName1a() As WhereParameter
			Get
				' The parameter is built from the same constant that the typed PlayerName1a
				' property reads, so a filter here and the property always refer to the same
				' column.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1a, Parameters.PlayerName1a)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property CountryName1a() As WhereParameter
			Get
				' The returned parameter is not remembered anywhere in this class, so the caller
				' must keep it in order to set its value.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1a, Parameters.CountryName1a)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property CountryCode1a() As WhereParameter
			Get
				' Parameters binds CountryCode1a as DbType.String, so the value set on this
				' condition is bound with that type.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1a, Parameters.CountryCode1a)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property PlayerID1b() As WhereParameter
			Get
				' This follows the same pattern for PlayerID1b. Each read is one more entry in the
				' where list.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1b, Parameters.PlayerID1b)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property PlayerName1b() As WhereParameter
			Get
				' Repeated reads grow the where list by one entry each. For example, three reads
				' of PlayerName1b before LoadAll add three conditions on PlayerName1b, all joined
				' with AND.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1b, Parameters.PlayerName1b)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property CountryName1b() As WhereParameter
			Get
				' Like every tear-off here, this never touches the clause's cache fields, so
				' WhereClause.CountryName1b keeps returning whatever it cached before.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1b, Parameters.CountryName1b)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property CountryCode1b() As WhereParameter
			Get
				' A condition added here lasts until WhereClauseReset flushes the query. Clearing
				' the caches alone would not remove it, because no cache slot refers to it.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1b, Parameters.CountryCode1b)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property ID2() As WhereParameter
			Get
				' Conditions on ID2 go to the same where list as those on ID1. To filter on both
				' at once, read both properties before LoadAll.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property PlayerID2a() As WhereParameter
			Get
				' This tear-off reaches the query only through the clause, so it keeps working
				' after the clause's caches have been reset.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2a, Parameters.PlayerID2a)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property PlayerName2a() As WhereParameter
			Get
				' The steps are the same as in every tear-off here: build a parameter, add it to
				' the query, return it. Changing one of the 22 copies leaves the others as they
				' were.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2a, Parameters.PlayerName2a)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property CountryName2a() As WhereParameter
			Get
				' The parameter is new on each read, which is what lets two conditions on
				' CountryName2a hold different values.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2a, Parameters.CountryName2a)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property CountryCode2a() As WhereParameter
			Get
				' Because the getter has a side effect, passing TearOff.CountryCode2a into code
				' that reads it more than once adds more than one condition.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2a, Parameters.CountryCode2a)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property PlayerID2b() As WhereParameter
			Get
				' This adds a PlayerID2b condition. The returned object must be the one given a
				' value, since a second read would create and add another.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2b, Parameters.PlayerID2b)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property PlayerName2b() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2b, Parameters.PlayerName2b)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property CountryName2b() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2b, Parameters.CountryName2b)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property CountryCode2b() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2b, Parameters.CountryCode2b)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property
		Public ReadOnly Property WinID() As WhereParameter
			Get
				' The condition is keyed by ColumnNames.WinID, spelt "winID", which is the same
				' name the typed WinID property reads and writes.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.WinID, Parameters.WinID)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		''' <summary>
		''' Gives the tear-off properties access to the clause's private _entity field, which nested
		''' classes may read.
		''' </summary>
		Private _clause as WhereClause
	End Class
#End Region

	''' <summary>
	''' Unlike TearOff.TournamentID, this returns the same parameter on every access, so it is added
	''' to the query only once. Use TearOff when one column needs two conditions, for example a
	''' lower and an upper bound.
	''' </summary>
	Public ReadOnly Property TournamentID() As WhereParameter 
		Get
			' The cache is tested before TearOff is touched. A condition on TournamentID is
			' therefore added to the query only on the first read after the clause is made or
			' after WhereClauseReset.
			If _TournamentID_W Is Nothing Then
				' The cached object is the very parameter that TearOff just passed to
				' AddWhereParemeter, so a value set on it later is that condition's value.
				_TournamentID_W = TearOff.TournamentID
			End If
			' Every later read returns this one parameter, so setting a new value on it changes
			' this condition instead of adding a second one.
			Return _TournamentID_W
		End Get
	End Property

	Public ReadOnly Property MatchID() As WhereParameter 
		Get
			If _MatchID_W Is Nothing Then
				' The first read adds one condition on "matchID". Later reads return it until
				' WhereClauseReset sets _MatchID_W back to Nothing.
				_MatchID_W = TearOff.MatchID
			End If
			Return _MatchID_W
		End Get
	End Property

	Public ReadOnly Property Round() As WhereParameter 
		Get
			If _Round_W Is Nothing Then
				' Use this when Round needs a single condition. For two conditions on Round, go
				' through TearOff, because this getter never adds a second one.
				_Round_W = TearOff.Round
			End If
			Return _Round_W
		End Get
	End Property

	Public ReadOnly Property ID1() As WhereParameter 
		Get
			If _ID1_W Is Nothing Then
				' The first read of ID1 fills _ID1_W. Only WhereClauseReset writes that field
				' apart from this getter.
				_ID1_W = TearOff.ID1
			End If
			Return _ID1_W
		End Get
	End Property

	Public ReadOnly Property PlayerID1a() As WhereParameter 
		Get
			If _PlayerID1a_W Is Nothing Then
				' If TearOff.PlayerID1a was read before this, that earlier condition stays in the
				' query, and this getter still adds its own on first read.
				_PlayerID1a_W = TearOff.PlayerID1a
			End If
			Return _PlayerID1a_W
		End Get
	End Property

	Public ReadOnly Property PlayerName1a() As WhereParameter 
		Get
			If _PlayerName1a_W Is Nothing Then
				' PlayerName1a and PlayerName1b each have their own cache slot, so caching one
				' does not affect the other.
				_PlayerName1a_W = TearOff.PlayerName1a
			End If
			Return _PlayerName1a_W
		End Get
	End Property

	Public ReadOnly Property CountryName1a() As WhereParameter 
		Get
			If _CountryName1a_W Is Nothing Then
				' Nothing is added for CountryName1a until this is read. A column whose property
				' is never read adds no condition and does not restrict LoadAll.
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
				' This works the same way for PlayerID1b. A caller that reads it in a loop still
				' adds only one condition.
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

	Public ReadOnly Property ID2() As WhereParameter 
		Get
			If _ID2_W Is Nothing Then
				' ID2 is cached apart from ID1. Filtering both with the cached properties adds
				' exactly two conditions, one per column, however many times each is read.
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
				' For PlayerName2a, the first read creates, adds and caches one parameter. Every
				' later read until a reset returns that parameter.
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
				' If a value is set on this parameter after LoadAll has run, the data already
				' loaded does not change. It is used only when the query runs again.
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

	Public ReadOnly Property WinID() As WhereParameter 
		Get
			If _WinID_W Is Nothing Then
				' After WhereClauseReset, the next read creates and adds a fresh parameter for
				' "winID", because the old one was flushed with the rest of the where list.
				_WinID_W = TearOff.WinID
			End If
			Return _WinID_W
		End Get
	End Property

	''' <summary>
	''' There is one cache slot per column. Nothing means no condition has been added for that
	''' column through the cached property since the last reset.
	''' </summary>
	Private _TournamentID_W As WhereParameter = Nothing
	''' <summary>
	''' Only the MatchID getter and WhereClauseReset write this field, and no other member of the
	''' class assigns it.
	''' </summary>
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
	''' <summary>
	''' The field initialisers start every slot at Nothing, so a new clause begins with no cached
	''' conditions.
	''' </summary>
	Private _WinID_W As WhereParameter = Nothing

	''' <summary>
	''' Call this before building a new filter on an entity that already carries conditions. It
	''' removes every where condition, including ones added through TearOff, and empties the
	''' per-column caches.
	''' </summary>
	Public Sub WhereClauseReset()

		' The caches are emptied before the query is flushed. If _entity is Nothing, the flush
		' throws, but by then all 22 slots are already cleared.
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
		' A column added to the class needs its slot cleared here as well. Otherwise that column's
		' cached property would keep a parameter the flush removed.
		_WinID_W = Nothing
			' Clearing the cached fields alone is not enough, because the parameters they held are
			' still in the query's where list, so the query is flushed too. Without the flush, old
			' conditions would stay on the query. Without clearing the fields, the cached
			' properties would return parameters that are no longer in the query, and setting
			' their values would change nothing.
			Me._entity.Query.FlushWhereParameters()

	End Sub
	
		''' <summary>
		''' WhereClauseReset reads this field, and so does TearOffWhereParameter through _clause.
		''' Both reach the query only through it.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' WhereClauseReset does not clear this field. The tear-off holds only the clause reference
		''' and no parameters, so the same instance is reused after a reset.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
	End Class	

	''' <summary>
	''' Created on first access and kept until FlushData drops it. Conditions added through it stay
	''' on the query until WhereClauseReset is called.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			' There is one clause per entity, and its caches keep the cached properties from
			' adding a condition twice. Replacing the clause would lose that record.
			If _whereClause Is Nothing Then
				' Me is passed so that the clause writes into this entity's own Query and not
				' another instance's.
				_whereClause = New WhereClause(Me)
			End If
			Return _whereClause
		End Get
	End Property

	''' <summary>
	''' FlushData sets this field back to Nothing. Otherwise it lives as long as the entity.
	''' </summary>
	Private _whereClause As WhereClause = Nothing 
#End Region	

#Region "Aggregate Clause"
	''' <summary>
	''' This follows the same pattern as WhereClause, but the parameters go to the query's aggregate
	''' list instead of its where list.
	''' </summary>
	Public Class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			' The entity is stored once. The aggregate tear-offs reach the query through this
			' field, and AggregateClauseReset flushes the aggregate list of the same Query.
			Me._entity = entity
		End Sub

		''' <summary>
		''' Created on first use and kept, so all aggregate tear-off properties share this clause
		''' and its entity.
		''' </summary>
		Public ReadOnly Property TearOff() As TearOffAggregateParameter
			Get
				' The tear-off is created once per clause and reused. It carries only a back
				' reference to this clause.
				If _tearOff Is Nothing Then
					_tearOff = New TearOffAggregateParameter(Me)
				End If
				Return _tearOff
			End Get
		End Property

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Every property adds a new aggregate parameter, so reading TournamentID twice requests
		''' two aggregates over that column.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				' The tear-off keeps this clause so that each property can reach
				' _clause._entity.Query.
				Me._clause = clause
			End Sub
		
		Public ReadOnly Property TournamentID() As AggregateParameter
			Get
				' Each read builds a new AggregateParameter from the column name and a fresh
				' SQLiteParameter, adds it, and returns it for the caller to configure.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
				' The parameter is added to the aggregate list, not the where list.
				' WhereClauseReset does not touch it, and AggregateClauseReset removes it.
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				' This aggregates the column spelt "matchID", the same constant that the where
				' tear-off and the typed property use.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Round() As AggregateParameter
			Get
				' Reading this twice requests two aggregates over Round. To get just one, use the
				' cached Aggregate.Round instead.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Round, Parameters.Round)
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

		Public ReadOnly Property PlayerID1a() As AggregateParameter
			Get
				' This is independent of the cached Aggregate.PlayerID1a, so reading both gives
				' two aggregates over PlayerID1a.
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
				' The parameter is not stored by the tear-off, so the caller must keep the
				' returned object to configure this aggregate.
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
				' A separate SQLiteParameter is created on each read, so two aggregates on
				' CountryName1b never share one.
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
				' An aggregate over ID2 goes to the same list as one over ID1, and each read of
				' either adds one entry.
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
				' This adds an aggregate for PlayerID2b, with its parameter bound as DbType.String
				' like every other column.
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
				' This aggregate is keyed by "winID", the spelling the typed WinID property also
				' uses.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinID, Parameters.WinID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' This is the tear-off's only field. With no cache of its own, the tear-off adds a new
			''' aggregate on each read.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' Returns the same aggregate parameter on every access, so the column is aggregated only
		''' once however often this is read.
		''' </summary>
		Public ReadOnly Property TournamentID() As AggregateParameter 
			Get
				' The slot is tested before TearOff is read, so only the first read after
				' construction or after AggregateClauseReset adds an aggregate on TournamentID.
				If _TournamentID_W Is Nothing Then
					' The slot holds the same object just passed to AddAggregateParameter, so
					' later changes to it apply to that aggregate.
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
			End Get
		End Property

		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
				If _MatchID_W Is Nothing Then
					' The first read adds one aggregate on "matchID", and later reads return it
					' until AggregateClauseReset.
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
					' If TearOff.PlayerID1a was read earlier, that aggregate stays, and this
					' getter still adds its own on first read.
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
					' ID2 is cached apart from ID1. Using the cached properties on both gives
					' exactly two aggregates, one per column, however often each is read.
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
					' For PlayerID2b, the first read creates, adds and caches one aggregate, and
					' every later read returns it.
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

		Public ReadOnly Property WinID() As AggregateParameter 
			Get
				If _WinID_W Is Nothing Then
					' After AggregateClauseReset, the next read adds a fresh aggregate on "winID".
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		''' <summary>
		''' There is one cache slot per column. Nothing means no aggregate has been added for that
		''' column through the cached property since the last reset.
		''' </summary>
		Private _TournamentID_W As AggregateParameter = Nothing
		''' <summary>
		''' Only the MatchID getter above and AggregateClauseReset write this field.
		''' </summary>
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
		''' <summary>
		''' The field initialisers start every slot at Nothing, so a new AggregateClause has no
		''' cached aggregates.
		''' </summary>
		Private _WinID_W As AggregateParameter = Nothing

		''' <summary>
		''' This follows the same rule as WhereClauseReset: the cached fields and the query's
		''' aggregate list are cleared together, so neither keeps a parameter the other has dropped.
		''' </summary>
		Public Sub AggregateClauseReset()

		' The 22 slots are cleared before the flush. If _entity is Nothing, the flush throws after
		' the slots are already empty.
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
			' This removes every entry from the aggregate list, including aggregates added through
			' TearOff that no slot refers to.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The constructor sets this field once. AggregateClauseReset reads it, and so does the
		''' tear-off through _clause.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' This field is kept across AggregateClauseReset, because it holds only the clause and no
		''' parameters.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter
	End Class	


	''' <summary>
	''' Created on first access and kept until FlushData drops it.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				' Me is passed so that aggregates are added to this entity's own Query, the same
				' one LoadAll runs.
				_aggregateClause = New AggregateClause(Me)
			End If
			Return _aggregateClause
		End Get
	End Property

	''' <summary>
	''' FlushData drops this clause, and the next Aggregate read builds one with empty slots.
	''' </summary>
	Private _aggregateClause As AggregateClause = Nothing	
#End Region	

	''' <summary>
	''' The source is a view and this class is read-only, so no insert command is built.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		' Rows made with AddNew get no insert command from this override.
		Return Nothing
	
	End Function
	
	''' <summary>
	''' No update command is built, so values changed through the property setters are not written
	''' back by this class.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		' Changes made through the typed or s_ setters get no update command from this class.
		Return Nothing
	
	End Function
	
	''' <summary>
	''' No delete command is built, because rows of the view are never removed through this class.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	
		Return Nothing
	
	End Function
	
	''' <summary>
	''' QuerySource names the view that loads read from. MappingName is set to the same name.
	''' </summary>
	Public Sub New() 
		' The base constructor runs first, so the two assignments below replace any value it set
		' for these properties.
		MyBase.New()
		Me.QuerySource = "V_Winner_XD"
		Me.MappingName = "V_Winner_XD"
	End Sub

	''' <summary>
	''' Sets no default values for the new row. Every column is left as the base class creates it.
	''' </summary>
	Public Overrides Sub AddNew()
		' Any defaults a subclass adds belong after this call, once the base class has made the
		' new row.
		MyBase.AddNew()
			
	End Sub
	
	''' <summary>
	''' Both clause objects are dropped before the base flush. The next Where or Aggregate access
	''' then builds a fresh clause with empty per-column caches, not one still holding parameters
	''' cached before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		' Dropping the clause also drops its 22 cache slots. This line does not itself remove the
		' parameters from the query's where list.
		Me._whereClause = nothing
		' The same holds for aggregates: the clause and its slots go, and a new clause is built on
		' the next Aggregate read.
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Conditions already added through Where are joined with AND. With none added, every row of
	''' the view is loaded.
	''' </summary>
	Function LoadAll() As Boolean
	
		' MyBase.Query is the Query that the where and aggregate clauses write to, because Where
		' and Aggregate pass Me to them. The result is whatever Load returns.
		Return MyBase.Query.Load("AND")
		
	End Function
	
    ''' <summary>
    ''' Each property returns a new SQLiteParameter, so callers never share one instance. Every
    ''' value, including IDs and Round, is bound as DbType.String.
    ''' </summary>
    Protected class Parameters 
		
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				' The property is Shared, so tear-offs call it without an entity. The name comes
				' from ColumnNames.TournamentID, so renaming that constant renames the parameter
				' too.
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property MatchID As SQLiteParameter
			Get
				Return New SQLiteParameter("MatchID", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Round As SQLiteParameter
			Get
				' Each call returns a new object, which is why two tear-offs on Round can hold
				' different values.
				Return New SQLiteParameter(ColumnNames.Round, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SQLiteParameter
			Get
				' Both the where and the aggregate tear-offs on ID1 use this, so both lists get
				' parameters of the same name and type.
				Return New SQLiteParameter(ColumnNames.ID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1a As SQLiteParameter
			Get
				' The name and type follow the same rule as the other column parameters: the
				' ColumnNames constant and DbType.String.
				Return New SQLiteParameter(ColumnNames.PlayerID1a, DbType.String)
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
				Return New SQLiteParameter(ColumnNames.PlayerID1b, DbType.String)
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
				' ID2 is built like ID1, with the column constant as the name and DbType.String as
				' the type.
				Return New SQLiteParameter(ColumnNames.ID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2a As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2a, DbType.String)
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
				Return New SQLiteParameter(ColumnNames.PlayerID2b, DbType.String)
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
				' CountryCode2b, like the others, takes its name from its ColumnNames constant.
				Return New SQLiteParameter(ColumnNames.CountryCode2b, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinID As SQLiteParameter
			Get
				Return New SQLiteParameter("WinID", DbType.String)
			End Get
		End Property

	End Class

	''' <summary>
	''' These are the names the base class and every where and aggregate parameter use to find
	''' columns. MatchID and WinID start with a lower-case letter here but not in PropertyNames, and
	''' both lookup tables depend on these exact spellings.
	''' </summary>
	Public Class ColumnNames
		
        ''' <summary>
        ''' The column and property spellings match here, so ToPropertyName("TournamentID") returns
        ''' "TournamentID".
        ''' </summary>
        Public Const TournamentID As String = "TournamentID"
        ''' <summary>
        ''' The lower-case first letter is deliberate here. ToPropertyName expects this spelling as
        ''' its key, and typed properties read the column under it.
        ''' </summary>
        Public Const MatchID As String = "matchID"
        ''' <summary>
        ''' The spelling is the same as PropertyNames.Round, so ToColumnName and ToPropertyName both
        ''' return "Round".
        ''' </summary>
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
        ''' <summary>
        ''' Every constant here is also a key in ToPropertyName's table. Changing one changes which
        ''' key that lookup finds.
        ''' </summary>
        Public Const CountryCode2b As String = "CountryCode2b"
        ''' <summary>
        ''' The lower-case first letter is deliberate here. ToPropertyName expects this spelling as
        ''' its key, and typed properties read the column under it.
        ''' </summary>
        Public Const WinID As String = "winID"

		''' <summary>
		''' The table is built on the first call and shared by all instances. Lookup is
		''' case-sensitive: "matchID" maps to "MatchID", but "MatchID" finds nothing. Any unknown
		''' name returns Nothing.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' This is tested on every call. Once filled, the table is neither rebuilt nor changed,
			' so later calls only look up.
			If ht Is Nothing Then

				ht = new Hashtable
				
				' Keys are the column spellings, so the MatchID and WinID entries are keyed
				' "matchID" and "winID".
				ht(TournamentID) = PropertyNames.TournamentID
				ht(MatchID) = PropertyNames.MatchID
				ht(Round) = PropertyNames.Round
				ht(ID1) = PropertyNames.ID1
				ht(PlayerID1a) = PropertyNames.PlayerID1a
				ht(PlayerName1a) = PropertyNames.PlayerName1a
				ht(CountryName1a) = PropertyNames.CountryName1a
				ht(CountryCode1a) = PropertyNames.CountryCode1a
				ht(PlayerID1b) = PropertyNames.PlayerID1b
				ht(PlayerName1b) = PropertyNames.PlayerName1b
				ht(CountryName1b) = PropertyNames.CountryName1b
				ht(CountryCode1b) = PropertyNames.CountryCode1b
				ht(ID2) = PropertyNames.ID2
				ht(PlayerID2a) = PropertyNames.PlayerID2a
				ht(PlayerName2a) = PropertyNames.PlayerName2a
				ht(CountryName2a) = PropertyNames.CountryName2a
				ht(CountryCode2a) = PropertyNames.CountryCode2a
				ht(PlayerID2b) = PropertyNames.PlayerID2b
				ht(PlayerName2b) = PropertyNames.PlayerName2b
				ht(CountryName2b) = PropertyNames.CountryName2b
				ht(CountryCode2b) = PropertyNames.CountryCode2b
				' There are 22 entries, one per constant above. A column added to the class needs
				' a line here, or its name maps to Nothing.
				ht(WinID) = PropertyNames.WinID

			End If
			
			' A missing key gives Nothing from the Hashtable rather than an exception, and CType
			' leaves it Nothing. A Nothing columnName instead makes the Hashtable indexer throw
			' ArgumentNullException.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared by all instances and filled once, on the first lookup.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
	
	''' <summary>
	''' These are the names as the typed properties spell them. Twenty of the 22 equal their
	''' ColumnNames counterparts exactly.
	''' </summary>
	Public class PropertyNames
		
		Public Const TournamentID As String = "TournamentID"
		''' <summary>
		''' This keeps the upper-case M of the MatchID property, and ToColumnName maps it to
		''' "matchID".
		''' </summary>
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
		''' This is the reverse of ColumnNames.ToPropertyName and keeps its own table. For example,
		''' "WinID" maps to "winID", while "winID" returns Nothing because the keys are property
		''' names and case must match.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' This table is filled on first use, separately from ToPropertyName's table, so
			' calling one lookup does not fill the other.
			If ht Is Nothing Then

				ht = new Hashtable
				
				' Keys are the property spellings, so the MatchID and WinID entries are keyed
				' "MatchID" and "WinID".
				ht(TournamentID) = ColumnNames.TournamentID
				ht(MatchID) = ColumnNames.MatchID
				ht(Round) = ColumnNames.Round
				ht(ID1) = ColumnNames.ID1
				ht(PlayerID1a) = ColumnNames.PlayerID1a
				ht(PlayerName1a) = ColumnNames.PlayerName1a
				ht(CountryName1a) = ColumnNames.CountryName1a
				ht(CountryCode1a) = ColumnNames.CountryCode1a
				ht(PlayerID1b) = ColumnNames.PlayerID1b
				ht(PlayerName1b) = ColumnNames.PlayerName1b
				ht(CountryName1b) = ColumnNames.CountryName1b
				ht(CountryCode1b) = ColumnNames.CountryCode1b
				ht(ID2) = ColumnNames.ID2
				ht(PlayerID2a) = ColumnNames.PlayerID2a
				ht(PlayerName2a) = ColumnNames.PlayerName2a
				ht(CountryName2a) = ColumnNames.CountryName2a
				ht(CountryCode2a) = ColumnNames.CountryCode2a
				ht(PlayerID2b) = ColumnNames.PlayerID2b
				ht(PlayerName2b) = ColumnNames.PlayerName2b
				ht(CountryName2b) = ColumnNames.CountryName2b
				ht(CountryCode2b) = ColumnNames.CountryCode2b
				' There are 22 entries, mirroring ToPropertyName. The two tables must be changed
				' together to stay each other's inverse.
				ht(WinID) = ColumnNames.WinID

			End If
			
			' The lookup rule is the same as in ToPropertyName: an unknown name returns Nothing,
			' and a Nothing propertyName makes the Hashtable indexer throw ArgumentNullException.
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' Shared by all instances and filled once, on the first lookup.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
	
	''' <summary>
	''' These are the names of the s_ string properties, each the property name with an "s_" prefix.
	''' </summary>
	Public class StringPropertyNames
		
		''' <summary>
		''' Each constant must equal its s_ property's name exactly. For example, "s_MatchID" keeps
		''' the property's upper-case M, not the column's lower-case m.
		''' </summary>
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
	
#Region "Properties" 
#Region "TournamentID"
    ''' <summary>
    ''' Reads and writes go through the base class by column name, so changing
    ''' ColumnNames.TournamentID changes which column this property uses. Values set here change
    ''' only the loaded row.
    ''' </summary>
    Public Overridable Property TournamentID() As String
        Get
            ' What GetString gives for a null column is up to the base class. s_TournamentID is
            ' the member that turns null into String.Empty.
            Return MyBase.GetString(ColumnNames.TournamentID)
        End Get
        Set(ByVal Value As String)
            ' The value is passed to SetString as given. Only s_TournamentID turns an empty string
            ' into a null column.
            MyBase.SetString(ColumnNames.TournamentID, Value)
        End Set
    End Property
#End Region
	
#Region "MatchID"
    ''' <summary>
    ''' The column used here is spelt "matchID", which differs in case from this property's name.
    ''' </summary>
    Public Overridable Property MatchID() As String
        Get
            Return MyBase.GetString(ColumnNames.MatchID)
        End Get
        Set(ByVal Value As String)
            ' This writes under "matchID". s_MatchID's setter also ends here, so an override of
            ' this property sees both paths.
            MyBase.SetString(ColumnNames.MatchID, Value)
        End Set
    End Property
#End Region
	
#Region "Round"
    Public Overridable Property Round() As String
        Get
            ' Round is returned as a string like every column of the view, so callers that need a
            ' number must convert it themselves.
            Return MyBase.GetString(ColumnNames.Round)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.Round, Value)
        End Set
    End Property
#End Region
	
#Region "ID1"
    Public Overridable Property ID1() As String
        Get
            ' ID1 is read by the column name "ID1", the same spelling as the property.
            Return MyBase.GetString(ColumnNames.ID1)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.ID1, Value)
        End Set
    End Property
#End Region
	
#Region "PlayerID1a"
    Public Overridable Property PlayerID1a() As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerID1a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerID1a, Value)
        End Set
    End Property
#End Region
	
#Region "PlayerName1a"
    Public Overridable Property PlayerName1a() As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName1a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName1a, Value)
        End Set
    End Property
#End Region
	
#Region "CountryName1a"
    Public Overridable Property CountryName1a() As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName1a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName1a, Value)
        End Set
    End Property
#End Region
	
#Region "CountryCode1a"
    Public Overridable Property CountryCode1a() As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode1a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode1a, Value)
        End Set
    End Property
#End Region
	
#Region "PlayerID1b"
    Public Overridable Property PlayerID1b() As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerID1b)
        End Get
        Set(ByVal Value As String)
            ' s_PlayerID1b's setter also ends here, after the base class has converted the value.
            MyBase.SetString(ColumnNames.PlayerID1b, Value)
        End Set
    End Property
#End Region
	
#Region "PlayerName1b"
    Public Overridable Property PlayerName1b() As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName1b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName1b, Value)
        End Set
    End Property
#End Region
	
#Region "CountryName1b"
    Public Overridable Property CountryName1b() As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName1b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName1b, Value)
        End Set
    End Property
#End Region
	
#Region "CountryCode1b"
    Public Overridable Property CountryCode1b() As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode1b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode1b, Value)
        End Set
    End Property
#End Region
	
#Region "ID2"
    Public Overridable Property ID2() As String
        Get
            Return MyBase.GetString(ColumnNames.ID2)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.ID2, Value)
        End Set
    End Property
#End Region
	
#Region "PlayerID2a"
    Public Overridable Property PlayerID2a() As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerID2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerID2a, Value)
        End Set
    End Property
#End Region
	
#Region "PlayerName2a"
    Public Overridable Property PlayerName2a() As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName2a, Value)
        End Set
    End Property
#End Region
	
#Region "CountryName2a"
    Public Overridable Property CountryName2a() As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName2a, Value)
        End Set
    End Property
#End Region
	
#Region "CountryCode2a"
    Public Overridable Property CountryCode2a() As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode2a)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode2a, Value)
        End Set
    End Property
#End Region
	
#Region "PlayerID2b"
    Public Overridable Property PlayerID2b() As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerID2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerID2b, Value)
        End Set
    End Property
#End Region
	
#Region "PlayerName2b"
    Public Overridable Property PlayerName2b() As String
        Get
            Return MyBase.GetString(ColumnNames.PlayerName2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.PlayerName2b, Value)
        End Set
    End Property
#End Region
	
#Region "CountryName2b"
    Public Overridable Property CountryName2b() As String
        Get
            Return MyBase.GetString(ColumnNames.CountryName2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryName2b, Value)
        End Set
    End Property
#End Region
	
#Region "CountryCode2b"
    Public Overridable Property CountryCode2b() As String
        Get
            Return MyBase.GetString(ColumnNames.CountryCode2b)
        End Get
        Set(ByVal Value As String)
            MyBase.SetString(ColumnNames.CountryCode2b, Value)
        End Set
    End Property
#End Region
	
#Region "WinID"
    ''' <summary>
    ''' The column used here is spelt "winID", which differs in case from this property's name.
    ''' </summary>
    Public Overridable Property WinID() As String
        Get
            Return MyBase.GetString(ColumnNames.WinID)
        End Get
        Set(ByVal Value As String)
            ' s_WinID's setter also ends here, after the base class has converted the value.
            MyBase.SetString(ColumnNames.WinID, Value)
        End Set
    End Property
#End Region
	

#End Region  
	
#Region "String Properties" 

    ''' <summary>
    ''' A null column reads as String.Empty, so null and an empty value look the same through this
    ''' property.
    ''' </summary>
    Public Overridable Property s_TournamentID() As String
        Get
            ' IsColumnNull is checked first, so GetStringAsString runs only on a column that holds
            ' a value.
            If Me.IsColumnNull(ColumnNames.TournamentID) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.TournamentID)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string stores null instead of an empty value. Nothing also takes this
            ' branch, because VB compares Nothing as equal to String.Empty.
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
            Else
            	' The base class converts the value, which is then assigned through the typed
            	' property. An override of TournamentID in a derived class therefore also runs
            	' here.
            	Me.TournamentID = MyBase.SetStringAsString(ColumnNames.TournamentID, Value)
            End If
        End Set
    End Property

    Public Overridable Property s_MatchID() As String
        Get
            ' This uses the same null-to-empty rule as s_TournamentID, checked on the column spelt
            ' "matchID".
            If Me.IsColumnNull(ColumnNames.MatchID) Then
                Return String.Empty
            Else
                Return MyBase.GetStringAsString(ColumnNames.MatchID)
            End If
        End Get
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MatchID)
            Else
            	' The value goes through the MatchID setter, so an override of MatchID also sees
            	' values set here.
            	Me.MatchID = MyBase.SetStringAsString(ColumnNames.MatchID, Value)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Round)
            Else
            	' For example, s_Round = "" nulls the column and reading s_Round then gives "".
            	' s_Round = " " stores a single space, because only an exact empty string matches
            	' the test.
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.ID1)
            Else
            	' Non-empty values go through the ID1 property, so the value written is whatever
            	' SetStringAsString returned for the input.
            	Me.ID1 = MyBase.SetStringAsString(ColumnNames.ID1, Value)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID1a)
            Else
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerName1a)
            Else
            	Me.PlayerName1a = MyBase.SetStringAsString(ColumnNames.PlayerName1a, Value)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName1a)
            Else
            	' Reading s_CountryName1a after setting it to Nothing returns "", not Nothing: the
            	' setter stores null and the getter maps null to String.Empty.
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
        Set(ByVal Value As String)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID1b)
            Else
            	' This works the same way for PlayerID1b: the value is converted by the base class
            	' and then assigned through PlayerID1b.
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerName1b)
            Else
            	Me.PlayerName1b = MyBase.SetStringAsString(ColumnNames.PlayerName1b, Value)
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
        Set(ByVal Value As String)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryCode1b)
            Else
            	Me.CountryCode1b = MyBase.SetStringAsString(ColumnNames.CountryCode1b, Value)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.ID2)
            Else
            	' A non-empty value reaches the column only through the ID2 property, so both
            	' paths write the same column.
            	Me.ID2 = MyBase.SetStringAsString(ColumnNames.ID2, Value)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID2a)
            Else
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerName2a)
            Else
            	Me.PlayerName2a = MyBase.SetStringAsString(ColumnNames.PlayerName2a, Value)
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
        Set(ByVal Value As String)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryCode2a)
            Else
            	' This follows the pattern of the other s_ setters: empty gives null, and anything
            	' else goes through CountryCode2a.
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID2b)
            Else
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerName2b)
            Else
            	Me.PlayerName2b = MyBase.SetStringAsString(ColumnNames.PlayerName2b, Value)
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
        Set(ByVal Value As String)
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
        Set(ByVal Value As String)
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryCode2b)
            Else
            	' A non-empty value for CountryCode2b is converted, then stored through the typed
            	' property.
            	Me.CountryCode2b = MyBase.SetStringAsString(ColumnNames.CountryCode2b, Value)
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
        Set(ByVal Value As String)
            ' This is the last of 22 s_ properties, each with the same two branches, so a change
            ' to the empty-string rule must be made in every one.
            If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.WinID)
            Else
            	' The value goes through the WinID property, which writes the column spelt
            	' "winID".
            	Me.WinID = MyBase.SetStringAsString(ColumnNames.WinID, Value)
            End If
        End Set
    End Property


#End Region  	
	
End Class
