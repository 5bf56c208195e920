' Maps a read-only row type over the V_MatchesMS query source, exposing 25 match, player and
' tournament columns as typed and text properties. Query filters and aggregates are built through
' the Where and Aggregate clause objects. Each clause lazily creates one parameter per column and
' registers it on the entity's Query the first time that column is touched. LoadAll then runs the
' Query with the registered where parameters joined by AND. FlushData discards both clause
' objects, so parameters cached on them are not reused after data is flushed. ColumnNames,
' PropertyNames and StringPropertyNames are the shared name tables that every accessor uses, and
' the Parameters factory supplies the typed SQLite parameter for each column.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports Finisar.SQLite
Imports MyGeneration.dOOdads

''' <summary>
''' Entity bound to V_MatchesMS through the dOOdads SQLite base class. Every typed property reads
''' and writes the current row by column name, so the ColumnNames constants must match the real
''' column names of the query source exactly.
''' </summary>
Public Class V_MatchesMS
    Inherits SqliteEntity

	''' <summary>
	''' Query and mapping both point at the same source name. Loads select from it, and results are
	''' mapped back to the columns named in ColumnNames.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_MatchesMS"
		Me.MappingName = "V_MatchesMS"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Builder for filter conditions on the owning entity's Query. The named properties on this
    ''' class cache one WhereParameter per column. The TearOff object creates a new, uncached
    ''' parameter on every access.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity is kept so that each parameter created later can be added to that entity's
        ''' Query. A clause is tied to a single entity for its whole life.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Created on first use and then reused. The tear-off holds nothing but a back reference to
		''' this clause, so keeping it across WhereClauseReset does no harm.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' Factory for fresh where parameters. Unlike the cached properties on WhereClause, each
		''' property here builds a new parameter and registers it every time it is read. Reading
		''' TearOff.MatchID twice therefore puts two MatchID conditions on the query, which is how
		''' two tests on the same column can be combined.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			''' <summary>
			''' Reading this property has a side effect: it adds a condition to the query. Do not
			''' read it only to inspect it.
			''' </summary>
			Public ReadOnly Property MatchID() As WhereParameter
				Get
					' The parameter pairs the column name with a freshly built SqliteParameter of
					' the column's DbType, here Int64, and starts with the Equal operand.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchID, Parameters.MatchID, WhereParameter.Operand.Equal)
					' Registration reaches the entity through the clause's private _entity field.
					' A nested class may read that field because it is declared inside
					' WhereClause.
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

			''' <summary>
			''' Events is bound with DbType.String, so conditions on it compare against text rather
			''' than a number.
			''' </summary>
			Public ReadOnly Property Events() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property MatchNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.MatchNo, Parameters.MatchNo, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Round is bound as a string parameter, like the three score columns.
			''' </summary>
			Public ReadOnly Property Round() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property ID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID2, Parameters.ID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Score2 is declared ahead of Score1 here and throughout the class. Conditions are
			''' added to the query in the order the properties are read, not the order they are
			''' declared.
			''' </summary>
			Public ReadOnly Property Score2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score2, Parameters.Score2, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property Score3() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Score3, Parameters.Score3, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property WinID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WinID, Parameters.WinID, WhereParameter.Operand.Equal)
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
			''' PlayerID1 uses an Int64 parameter. PlayerID2 further down is bound as a string, so a
			''' filter value for it is sent as text.
			''' </summary>
			Public ReadOnly Property PlayerID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Name1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Name1, Parameters.Name1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Country1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Country1, Parameters.Country1, WhereParameter.Operand.Equal)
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

			''' <summary>
			''' The Parameters factory gives PlayerID2 DbType.String, unlike PlayerID1, and the
			''' PlayerID2 entity property is typed String to match.
			''' </summary>
			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Name2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Name2, Parameters.Name2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Country2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Country2, Parameters.Country2, WhereParameter.Operand.Equal)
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

			''' <summary>
			''' StartDate is bound as a string, so an equality condition matches the stored text
			''' exactly rather than comparing dates.
			''' </summary>
			Public ReadOnly Property StartDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.StartDate, Parameters.StartDate, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back reference used only to reach the owning entity's Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
		
		''' <summary>
		''' Cached form: the first read creates and registers a parameter through TearOff, and later
		''' reads return that same object. For example, touching Where.MatchID twice adds one
		''' condition, and both references point at it. The cache lasts until WhereClauseReset or
		''' until FlushData drops the whole clause.
		''' </summary>
		Public ReadOnly Property MatchID() As WhereParameter 
			Get
				' Nothing is the "not yet created" marker. After WhereClauseReset clears the
				' field, the next read registers a brand-new parameter.
				If _MatchID_W Is Nothing Then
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

		Public ReadOnly Property Events() As WhereParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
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

		Public ReadOnly Property MatchNo() As WhereParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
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
		''' Same lazy pattern as every other column property: one TearOff read per clause lifetime,
		''' cached in _ID1_W.
		''' </summary>
		Public ReadOnly Property ID1() As WhereParameter 
			Get
				If _ID1_W Is Nothing Then
					_ID1_W = TearOff.ID1
				End If
				Return _ID1_W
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

		Public ReadOnly Property Score2() As WhereParameter 
			Get
				If _Score2_W Is Nothing Then
					_Score2_W = TearOff.Score2
				End If
				Return _Score2_W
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

		Public ReadOnly Property Score3() As WhereParameter 
			Get
				If _Score3_W Is Nothing Then
					_Score3_W = TearOff.Score3
				End If
				Return _Score3_W
			End Get
		End Property

		Public ReadOnly Property WinID() As WhereParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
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

		''' <summary>
		''' Caches the Int64-typed PlayerID1 parameter. Its text-typed counterpart is PlayerID2
		''' below.
		''' </summary>
		Public ReadOnly Property PlayerID1() As WhereParameter 
			Get
				If _PlayerID1_W Is Nothing Then
					_PlayerID1_W = TearOff.PlayerID1
				End If
				Return _PlayerID1_W
			End Get
		End Property

		Public ReadOnly Property Name1() As WhereParameter 
			Get
				If _Name1_W Is Nothing Then
					_Name1_W = TearOff.Name1
				End If
				Return _Name1_W
			End Get
		End Property

		Public ReadOnly Property Country1() As WhereParameter 
			Get
				If _Country1_W Is Nothing Then
					_Country1_W = TearOff.Country1
				End If
				Return _Country1_W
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

		Public ReadOnly Property PlayerID2() As WhereParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		Public ReadOnly Property Name2() As WhereParameter 
			Get
				If _Name2_W Is Nothing Then
					_Name2_W = TearOff.Name2
				End If
				Return _Name2_W
			End Get
		End Property

		Public ReadOnly Property Country2() As WhereParameter 
			Get
				If _Country2_W Is Nothing Then
					_Country2_W = TearOff.Country2
				End If
				Return _Country2_W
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
		''' Last of the cached where properties. Each cached field must also be cleared in
		''' WhereClauseReset, or a reset would leave a stale parameter that the query no longer
		''' holds.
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
		''' One cache slot per column, all starting empty. A non-Nothing slot means that column's
		''' parameter is already registered on the query.
		''' </summary>
		Private _MatchID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _GameNo_W As WhereParameter = Nothing
		Private _MatchNo_W As WhereParameter = Nothing
		Private _Round_W As WhereParameter = Nothing
		Private _ID1_W As WhereParameter = Nothing
		Private _ID2_W As WhereParameter = Nothing
		Private _Score2_W As WhereParameter = Nothing
		Private _Score1_W As WhereParameter = Nothing
		Private _Score3_W As WhereParameter = Nothing
		Private _WinID_W As WhereParameter = Nothing
		Private _PlayType_W As WhereParameter = Nothing
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _Name1_W As WhereParameter = Nothing
		Private _Country1_W As WhereParameter = Nothing
		Private _CountryCode1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _Name2_W As WhereParameter = Nothing
		Private _Country2_W As WhereParameter = Nothing
		Private _CountryCode2_W As WhereParameter = Nothing
		Private _TournamentName_W As WhereParameter = Nothing
		Private _HostCountry_W As WhereParameter = Nothing
		Private _HostCity_W As WhereParameter = Nothing
		Private _StartDate_W As WhereParameter = Nothing


		''' <summary>
		''' Clears every cached parameter and then empties the query's where list. Doing both keeps
		''' the cache and the query in step: the next read of any column creates and registers a new
		''' parameter. If only the query were flushed, cached properties would keep handing back
		''' parameters the query no longer holds.
		''' </summary>
		Public Sub WhereClauseReset()

		_MatchID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_GameNo_W = Nothing
		_MatchNo_W = Nothing
		_Round_W = Nothing
		_ID1_W = Nothing
		_ID2_W = Nothing
		_Score2_W = Nothing
		_Score1_W = Nothing
		_Score3_W = Nothing
		_WinID_W = Nothing
		_PlayType_W = Nothing
		_PlayerID1_W = Nothing
		_Name1_W = Nothing
		_Country1_W = Nothing
		_CountryCode1_W = Nothing
		_PlayerID2_W = Nothing
		_Name2_W = Nothing
		_Country2_W = Nothing
		_CountryCode2_W = Nothing
		_TournamentName_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		_StartDate_W = Nothing
			' Removes all where parameters from the query, including any added directly through
			' TearOff that this clause never cached.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' Owning entity, whose Query receives every parameter this clause creates.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Lazily created by the TearOff property. It is not cleared by WhereClauseReset.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
    End Class


	''' <summary>
	''' Created on first access and shared for the entity's lifetime until FlushData sets the
	''' backing field to Nothing. The next access after that builds a new clause with an empty
	''' cache.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			If _whereClause Is Nothing Then
				_whereClause = new WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property

		''' <summary>
		''' Backing field for Where. It is reset in FlushData so cached parameters do not survive a
		''' data flush.
		''' </summary>
		Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
	''' <summary>
	''' Counterpart of WhereClause for aggregate expressions. It has the same caching rules: named
	''' properties create and register one AggregateParameter per column once, and TearOff
	''' properties register a new one on every read.
	''' </summary>
	Public Class AggregateClause

        ''' <summary>
        ''' Bound to one entity, whose Query collects the aggregate parameters.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Built on first use and kept across AggregateClauseReset, since it holds only the back
		''' reference.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' Each read of a property here adds another aggregate parameter to the query. Reading the
		''' same column twice gives two separate aggregate entries.
		''' </summary>
		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
		''' <summary>
		''' The local variable is named where but holds an aggregate parameter. It carries only the
		''' column name and its typed SQLite parameter, with no operand.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchID, Parameters.MatchID)
				' Goes to the query's aggregate list, which is separate from the where list and is
				' emptied only by FlushAggregateParameters.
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

		''' <summary>
		''' Events is bound as text, so any aggregate over it works on string values.
		''' </summary>
		Public ReadOnly Property Events() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events, Parameters.Events)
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

		Public ReadOnly Property MatchNo() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MatchNo, Parameters.MatchNo)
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
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID1, Parameters.ID1)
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

		''' <summary>
		''' The score columns are all bound as strings, so aggregates over them see text, not
		''' numbers.
		''' </summary>
		Public ReadOnly Property Score2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score2, Parameters.Score2)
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

		Public ReadOnly Property Score3() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Score3, Parameters.Score3)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property WinID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WinID, Parameters.WinID)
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

		Public ReadOnly Property PlayerID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Name1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Name1, Parameters.Name1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Country1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Country1, Parameters.Country1)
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

		''' <summary>
		''' PlayerID2 again uses the string DbType, unlike PlayerID1 just above.
		''' </summary>
		Public ReadOnly Property PlayerID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Name2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Name2, Parameters.Name2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Country2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Country2, Parameters.Country2)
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
		''' StartDate aggregates operate on its string form.
		''' </summary>
		Public ReadOnly Property StartDate() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.StartDate, Parameters.StartDate)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Back reference used only to reach the owning entity's Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		
		''' <summary>
		''' First read registers a parameter through TearOff and caches it. Later reads return the
		''' same one until AggregateClauseReset or FlushData.
		''' </summary>
		Public ReadOnly Property MatchID() As AggregateParameter 
			Get
				' Nothing marks "not yet registered". A reset restores that state, so the next
				' read adds a fresh parameter.
				If _MatchID_W Is Nothing Then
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

		Public ReadOnly Property Events() As AggregateParameter 
			Get
				If _Events_W Is Nothing Then
					_Events_W = TearOff.Events
				End If
				Return _Events_W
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

		Public ReadOnly Property MatchNo() As AggregateParameter 
			Get
				If _MatchNo_W Is Nothing Then
					_MatchNo_W = TearOff.MatchNo
				End If
				Return _MatchNo_W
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

		Public ReadOnly Property ID2() As AggregateParameter 
			Get
				If _ID2_W Is Nothing Then
					_ID2_W = TearOff.ID2
				End If
				Return _ID2_W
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

		Public ReadOnly Property Score1() As AggregateParameter 
			Get
				If _Score1_W Is Nothing Then
					_Score1_W = TearOff.Score1
				End If
				Return _Score1_W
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

		Public ReadOnly Property WinID() As AggregateParameter 
			Get
				If _WinID_W Is Nothing Then
					_WinID_W = TearOff.WinID
				End If
				Return _WinID_W
			End Get
		End Property

		''' <summary>
		''' Same lazy caching as every other aggregate column.
		''' </summary>
		Public ReadOnly Property PlayType() As AggregateParameter 
			Get
				If _PlayType_W Is Nothing Then
					_PlayType_W = TearOff.PlayType
				End If
				Return _PlayType_W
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

		Public ReadOnly Property Name1() As AggregateParameter 
			Get
				If _Name1_W Is Nothing Then
					_Name1_W = TearOff.Name1
				End If
				Return _Name1_W
			End Get
		End Property

		Public ReadOnly Property Country1() As AggregateParameter 
			Get
				If _Country1_W Is Nothing Then
					_Country1_W = TearOff.Country1
				End If
				Return _Country1_W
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

		Public ReadOnly Property PlayerID2() As AggregateParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		Public ReadOnly Property Name2() As AggregateParameter 
			Get
				If _Name2_W Is Nothing Then
					_Name2_W = TearOff.Name2
				End If
				Return _Name2_W
			End Get
		End Property

		Public ReadOnly Property Country2() As AggregateParameter 
			Get
				If _Country2_W Is Nothing Then
					_Country2_W = TearOff.Country2
				End If
				Return _Country2_W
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

		''' <summary>
		''' Last cached aggregate property. As with the where clause, its field must be cleared in
		''' the reset routine to keep the cache and the query consistent.
		''' </summary>
		Public ReadOnly Property StartDate() As AggregateParameter 
			Get
				If _StartDate_W Is Nothing Then
					_StartDate_W = TearOff.StartDate
				End If
				Return _StartDate_W
			End Get
		End Property

		''' <summary>
		''' Cache slots reuse the _W suffix from the where clause but hold aggregate parameters.
		''' They are private to this class and separate from WhereClause's fields of the same names.
		''' </summary>
		Private _MatchID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _GameNo_W As AggregateParameter = Nothing
		Private _MatchNo_W As AggregateParameter = Nothing
		Private _Round_W As AggregateParameter = Nothing
		Private _ID1_W As AggregateParameter = Nothing
		Private _ID2_W As AggregateParameter = Nothing
		Private _Score2_W As AggregateParameter = Nothing
		Private _Score1_W As AggregateParameter = Nothing
		Private _Score3_W As AggregateParameter = Nothing
		Private _WinID_W As AggregateParameter = Nothing
		Private _PlayType_W As AggregateParameter = Nothing
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _Name1_W As AggregateParameter = Nothing
		Private _Country1_W As AggregateParameter = Nothing
		Private _CountryCode1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _Name2_W As AggregateParameter = Nothing
		Private _Country2_W As AggregateParameter = Nothing
		Private _CountryCode2_W As AggregateParameter = Nothing
		Private _TournamentName_W As AggregateParameter = Nothing
		Private _HostCountry_W As AggregateParameter = Nothing
		Private _HostCity_W As AggregateParameter = Nothing
		Private _StartDate_W As AggregateParameter = Nothing


		''' <summary>
		''' Clears every cached aggregate parameter and then empties the query's aggregate list.
		''' Both steps are needed so that a later read re-registers instead of returning a parameter
		''' the query has dropped.
		''' </summary>
		Public Sub AggregateClauseReset()

		_MatchID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_GameNo_W = Nothing
		_MatchNo_W = Nothing
		_Round_W = Nothing
		_ID1_W = Nothing
		_ID2_W = Nothing
		_Score2_W = Nothing
		_Score1_W = Nothing
		_Score3_W = Nothing
		_WinID_W = Nothing
		_PlayType_W = Nothing
		_PlayerID1_W = Nothing
		_Name1_W = Nothing
		_Country1_W = Nothing
		_CountryCode1_W = Nothing
		_PlayerID2_W = Nothing
		_Name2_W = Nothing
		_Country2_W = Nothing
		_CountryCode2_W = Nothing
		_TournamentName_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		_StartDate_W = Nothing
			' Also drops aggregate parameters added directly through TearOff.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' Entity whose Query receives the aggregate parameters.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' Lazily created. It survives AggregateClauseReset.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter
    End Class


	''' <summary>
	''' Built on first access. FlushData sets the backing field to Nothing, so the next access
	''' starts a clean clause.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = new AggregateClause(Me)
			End If
	
			Return _aggregateClause
		End Get
	End Property

		''' <summary>
		''' Backing field for Aggregate, cleared in FlushData.
		''' </summary>
		Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' Returns Nothing, so this class supplies no insert statement for new rows.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		Return Nothing
	End Function
	
	''' <summary>
	''' Returns Nothing, so this class supplies no update statement.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		Return Nothing
	End Function
	
	''' <summary>
	''' Returns Nothing, so this class supplies no delete statement.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		Return Nothing
	End Function

	''' <summary>
	''' Adds nothing beyond the base behaviour. It exists as an override point for this entity.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()

	End Sub
	
	''' <summary>
	''' Drops both clause objects before the base flush. Any parameter cached on them is discarded,
	''' and the next Where or Aggregate access builds a fresh clause.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		' Runs after the clause fields are cleared, so base flushing happens with no stale clause
		' objects left on this entity.
		MyBase.FlushData()
	End Sub
		
    ''' <summary>
    ''' Returns the Boolean result of the base query load. Filters come only from what was
    ''' registered through Where before the call.
    ''' </summary>
    Public Function LoadAll() As Boolean
		
		' "AND" is the conjunction passed to the query's Load. Conditions registered through Where
		' are combined with it, so each one must match for a row to load. For example, registering
		' MatchNo and Round yields rows matching both.
		Return MyBase.Query.Load("AND")

    End Function
	
	#Region "Parameters"
	''' <summary>
	''' Factory for typed SQLite parameters named after the columns. It is Protected, but the nested
	''' clause classes can use it because they are declared inside this class.
	''' </summary>
	Protected class Parameters 

		''' <summary>
		''' Each read returns a new SqliteParameter instance, so parameters are never shared between
		''' two where or aggregate entries. Long-typed columns use DbType.Int64.
		''' </summary>
		Public Shared ReadOnly Property MatchID As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.MatchID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' Text columns use DbType.String.
		''' </summary>
		Public Shared ReadOnly Property Events As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Events, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property GameNo As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.GameNo, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property MatchNo As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.MatchNo, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Round As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Round, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID1 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.ID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property ID2 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.ID2, DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' Score columns are declared as text, matching the String-typed Score properties further
		''' down.
		''' </summary>
		Public Shared ReadOnly Property Score2 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Score2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score1 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Score1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Score3 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Score3, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property WinID As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.WinID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayType As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.PlayType, DbType.String)
			End Get
		End Property

		''' <summary>
		''' Int64, like the other numeric ID columns.
		''' </summary>
		Public Shared ReadOnly Property PlayerID1 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.PlayerID1, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Name1 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Name1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Country1 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Country1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode1 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.CountryCode1, DbType.String)
			End Get
		End Property

		''' <summary>
		''' PlayerID2 is String-typed here, in line with its String entity property and its text
		''' accessor.
		''' </summary>
		Public Shared ReadOnly Property PlayerID2 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.PlayerID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Name2 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Name2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Country2 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.Country2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode2 As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.CountryCode2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentName As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.TournamentName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property HostCountry As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.HostCountry, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property HostCity As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.HostCity, DbType.String)
			End Get
		End Property

		''' <summary>
		''' StartDate is carried as a string, not a date type, matching the String StartDate
		''' property.
		''' </summary>
		Public Shared ReadOnly Property StartDate As SqliteParameter
			Get
				Return New SqliteParameter(ColumnNames.StartDate, DbType.String)
			End Get
		End Property

	End Class
	#End Region	
	
	#Region "ColumnNames"
	''' <summary>
	''' Database column names used as keys by every typed accessor and parameter in this class. The
	''' values equal the PropertyNames values, so converting between the two tables returns the same
	''' text.
	''' </summary>
	Public class ColumnNames
		
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const GameNo As String = "GameNo"
		Public Const MatchNo As String = "MatchNo"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const ID2 As String = "ID2"
		Public Const Score2 As String = "Score2"
		Public Const Score1 As String = "Score1"
		Public Const Score3 As String = "Score3"
		Public Const WinID As String = "WinID"
		Public Const PlayType As String = "PlayType"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const Name1 As String = "Name1"
		Public Const Country1 As String = "Country1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Name2 As String = "Name2"
		Public Const Country2 As String = "Country2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' Maps a column name to its property name through a shared Hashtable filled on first call.
		''' For example, ToPropertyName("HostCity") gives "HostCity". A name not in the table, or
		''' differing in case such as "hostcity", gives Nothing, because Hashtable keys compare
		''' exactly.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			' The table is built once per application domain and kept in a Shared field. All 25
			' columns must be added here when the column set changes.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(MatchID) = PropertyNames.MatchID
				ht(TournamentID) = PropertyNames.TournamentID
				ht(Events) = PropertyNames.Events
				ht(GameNo) = PropertyNames.GameNo
				ht(MatchNo) = PropertyNames.MatchNo
				ht(Round) = PropertyNames.Round
				ht(ID1) = PropertyNames.ID1
				ht(ID2) = PropertyNames.ID2
				ht(Score2) = PropertyNames.Score2
				ht(Score1) = PropertyNames.Score1
				ht(Score3) = PropertyNames.Score3
				ht(WinID) = PropertyNames.WinID
				ht(PlayType) = PropertyNames.PlayType
				ht(PlayerID1) = PropertyNames.PlayerID1
				ht(Name1) = PropertyNames.Name1
				ht(Country1) = PropertyNames.Country1
				ht(CountryCode1) = PropertyNames.CountryCode1
				ht(PlayerID2) = PropertyNames.PlayerID2
				ht(Name2) = PropertyNames.Name2
				ht(Country2) = PropertyNames.Country2
				ht(CountryCode2) = PropertyNames.CountryCode2
				ht(TournamentName) = PropertyNames.TournamentName
				ht(HostCountry) = PropertyNames.HostCountry
				ht(HostCity) = PropertyNames.HostCity
				ht(StartDate) = PropertyNames.StartDate

			End If
			
			' A missing key yields Nothing from the Hashtable, and CType turns that into a Nothing
			' string rather than throwing.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared lazy cache for ToPropertyName. It is separate from the identically named field in
		''' PropertyNames.
		''' </summary>
		Shared Private ht As Hashtable = nothing		
	End Class
	#End Region	
	
	#Region "PropertyNames"
	''' <summary>
	''' Property-side names, one per column. They mirror ColumnNames exactly.
	''' </summary>
	Public class PropertyNames
		
		Public Const MatchID As String = "MatchID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const GameNo As String = "GameNo"
		Public Const MatchNo As String = "MatchNo"
		Public Const Round As String = "Round"
		Public Const ID1 As String = "ID1"
		Public Const ID2 As String = "ID2"
		Public Const Score2 As String = "Score2"
		Public Const Score1 As String = "Score1"
		Public Const Score3 As String = "Score3"
		Public Const WinID As String = "WinID"
		Public Const PlayType As String = "PlayType"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const Name1 As String = "Name1"
		Public Const Country1 As String = "Country1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Name2 As String = "Name2"
		Public Const Country2 As String = "Country2"
		Public Const CountryCode2 As String = "CountryCode2"
		Public Const TournamentName As String = "TournamentName"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"

		''' <summary>
		''' Inverse of ColumnNames.ToPropertyName, using its own shared table built on first call.
		''' An unknown or differently cased name returns Nothing. For example,
		''' ToColumnName("Score3") gives "Score3".
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			' Built once and reused. Keys are PropertyNames constants and values are ColumnNames
			' constants.
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(MatchID) = ColumnNames.MatchID
				ht(TournamentID) = ColumnNames.TournamentID
				ht(Events) = ColumnNames.Events
				ht(GameNo) = ColumnNames.GameNo
				ht(MatchNo) = ColumnNames.MatchNo
				ht(Round) = ColumnNames.Round
				ht(ID1) = ColumnNames.ID1
				ht(ID2) = ColumnNames.ID2
				ht(Score2) = ColumnNames.Score2
				ht(Score1) = ColumnNames.Score1
				ht(Score3) = ColumnNames.Score3
				ht(WinID) = ColumnNames.WinID
				ht(PlayType) = ColumnNames.PlayType
				ht(PlayerID1) = ColumnNames.PlayerID1
				ht(Name1) = ColumnNames.Name1
				ht(Country1) = ColumnNames.Country1
				ht(CountryCode1) = ColumnNames.CountryCode1
				ht(PlayerID2) = ColumnNames.PlayerID2
				ht(Name2) = ColumnNames.Name2
				ht(Country2) = ColumnNames.Country2
				ht(CountryCode2) = ColumnNames.CountryCode2
				ht(TournamentName) = ColumnNames.TournamentName
				ht(HostCountry) = ColumnNames.HostCountry
				ht(HostCity) = ColumnNames.HostCity
				ht(StartDate) = ColumnNames.StartDate

			End If
			
			' CType of a missing entry gives Nothing, so callers must handle a Nothing result for
			' names outside the 25 listed.
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' Shared cache for ToColumnName only.
		''' </summary>
		Shared Private ht As Hashtable = nothing		
	End Class
	#End Region	
	
	#Region "StringPropertyNames"
	''' <summary>
	''' Names of the text-form properties, each being the typed property name with an "s_" prefix,
	''' e.g. "s_MatchID". There is no lookup function here, only constants.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const MatchID As String = "s_MatchID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Events As String = "s_Events"
		Public Const GameNo As String = "s_GameNo"
		Public Const MatchNo As String = "s_MatchNo"
		Public Const Round As String = "s_Round"
		Public Const ID1 As String = "s_ID1"
		Public Const ID2 As String = "s_ID2"
		Public Const Score2 As String = "s_Score2"
		Public Const Score1 As String = "s_Score1"
		Public Const Score3 As String = "s_Score3"
		Public Const WinID As String = "s_WinID"
		Public Const PlayType As String = "s_PlayType"
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const Name1 As String = "s_Name1"
		Public Const Country1 As String = "s_Country1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const Name2 As String = "s_Name2"
		Public Const Country2 As String = "s_Country2"
		Public Const CountryCode2 As String = "s_CountryCode2"
		Public Const TournamentName As String = "s_TournamentName"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		Public Const StartDate As String = "s_StartDate"

	End Class
	#End Region		
	
	''' <summary>
	''' Typed access to the current row's MatchID by column name. It reads through GetLong and
	''' writes through SetLong on the base entity.
	''' </summary>
	Public Overridable Property MatchID As Long
		Get
			' Reads the value stored under the column name, not under the property name. Renaming
			' the property is harmless, but changing the constant changes which column is read.
			Return MyBase.GetLong(ColumnNames.MatchID)
		End Get
		Set
			' The s_MatchID setter also ends here when given non-empty text, so any logic added to
			' this setter runs for both entry points.
			MyBase.SetLong(ColumnNames.MatchID, Value)
		End Set
	End Property

	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property

	''' <summary>
	''' String columns read and write through GetString and SetString with the same column-name key.
	''' </summary>
	Public Overridable Property Events As String
		Get
			Return MyBase.GetString(ColumnNames.Events)
		End Get
		Set
			MyBase.SetString(ColumnNames.Events, Value)
		End Set
	End Property

	Public Overridable Property GameNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.GameNo)
		End Get
		Set
			MyBase.SetLong(ColumnNames.GameNo, Value)
		End Set
	End Property

	Public Overridable Property MatchNo As Long
		Get
			Return MyBase.GetLong(ColumnNames.MatchNo)
		End Get
		Set
			MyBase.SetLong(ColumnNames.MatchNo, Value)
		End Set
	End Property

	Public Overridable Property Round As String
		Get
			Return MyBase.GetString(ColumnNames.Round)
		End Get
		Set
			MyBase.SetString(ColumnNames.Round, Value)
		End Set
	End Property

	Public Overridable Property ID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID1)
		End Get
		Set
			MyBase.SetLong(ColumnNames.ID1, Value)
		End Set
	End Property

	Public Overridable Property ID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID2)
		End Get
		Set
			MyBase.SetLong(ColumnNames.ID2, Value)
		End Set
	End Property

	''' <summary>
	''' Scores are held as strings, so any numeric use needs a conversion by the caller.
	''' </summary>
	Public Overridable Property Score2 As String
		Get
			Return MyBase.GetString(ColumnNames.Score2)
		End Get
		Set
			MyBase.SetString(ColumnNames.Score2, Value)
		End Set
	End Property

	Public Overridable Property Score1 As String
		Get
			Return MyBase.GetString(ColumnNames.Score1)
		End Get
		Set
			MyBase.SetString(ColumnNames.Score1, Value)
		End Set
	End Property

	Public Overridable Property Score3 As String
		Get
			Return MyBase.GetString(ColumnNames.Score3)
		End Get
		Set
			MyBase.SetString(ColumnNames.Score3, Value)
		End Set
	End Property

	Public Overridable Property WinID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WinID)
		End Get
		Set
			MyBase.SetLong(ColumnNames.WinID, Value)
		End Set
	End Property

	Public Overridable Property PlayType As String
		Get
			Return MyBase.GetString(ColumnNames.PlayType)
		End Get
		Set
			MyBase.SetString(ColumnNames.PlayType, Value)
		End Set
	End Property

	''' <summary>
	''' PlayerID1 is a Long, while PlayerID2 below is a String. Code that compares the two players'
	''' IDs must convert one side.
	''' </summary>
	Public Overridable Property PlayerID1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID1)
		End Get
		Set
			MyBase.SetLong(ColumnNames.PlayerID1, Value)
		End Set
	End Property

	Public Overridable Property Name1 As String
		Get
			Return MyBase.GetString(ColumnNames.Name1)
		End Get
		Set
			MyBase.SetString(ColumnNames.Name1, Value)
		End Set
	End Property

	Public Overridable Property Country1 As String
		Get
			Return MyBase.GetString(ColumnNames.Country1)
		End Get
		Set
			MyBase.SetString(ColumnNames.Country1, Value)
		End Set
	End Property

	Public Overridable Property CountryCode1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryCode1, Value)
		End Set
	End Property

	''' <summary>
	''' Text-typed ID read through GetString, consistent with its string SqliteParameter.
	''' </summary>
	Public Overridable Property PlayerID2 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerID2)
		End Get
		Set
			MyBase.SetString(ColumnNames.PlayerID2, Value)
		End Set
	End Property

	Public Overridable Property Name2 As String
		Get
			Return MyBase.GetString(ColumnNames.Name2)
		End Get
		Set
			MyBase.SetString(ColumnNames.Name2, Value)
		End Set
	End Property

	Public Overridable Property Country2 As String
		Get
			Return MyBase.GetString(ColumnNames.Country2)
		End Get
		Set
			MyBase.SetString(ColumnNames.Country2, Value)
		End Set
	End Property

	Public Overridable Property CountryCode2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2)
		End Get
		Set
			MyBase.SetString(ColumnNames.CountryCode2, Value)
		End Set
	End Property

	Public Overridable Property TournamentName As String
		Get
			Return MyBase.GetString(ColumnNames.TournamentName)
		End Get
		Set
			MyBase.SetString(ColumnNames.TournamentName, Value)
		End Set
	End Property

	Public Overridable Property HostCountry As String
		Get
			Return MyBase.GetString(ColumnNames.HostCountry)
		End Get
		Set
			MyBase.SetString(ColumnNames.HostCountry, Value)
		End Set
	End Property

	Public Overridable Property HostCity As String
		Get
			Return MyBase.GetString(ColumnNames.HostCity)
		End Get
		Set
			MyBase.SetString(ColumnNames.HostCity, Value)
		End Set
	End Property

	''' <summary>
	''' StartDate is returned as stored text, with no date parsing in this class.
	''' </summary>
	Public Overridable Property StartDate As String
		Get
			Return MyBase.GetString(ColumnNames.StartDate)
		End Get
		Set
			MyBase.SetString(ColumnNames.StartDate, Value)
		End Set
	End Property


	#Region "String Properties"

		''' <summary>
		''' Text view of MatchID. A null column reads as String.Empty, so null and an empty value
		''' look the same from here.
		''' </summary>
		Public Overridable Property s_MatchID As String
			Get
				' The null check comes before the conversion, so GetLongAsString is only called
				' when the column holds a value.
				If Me.IsColumnNull(ColumnNames.MatchID) Then
					Return String.Empty
				End If
				' Converts the stored Long to its string form through the base entity.
				Return MyBase.GetLongAsString(ColumnNames.MatchID)
			End Get
			Set

			' VB string equality treats Nothing as equal to String.Empty, so assigning either one
			' nulls the column instead of converting.
			If value = String.Empty Then
				' Clearing goes straight to SetColumnNull and bypasses the typed setter.
				Me.SetColumnNull(ColumnNames.MatchID)
			Else
				' Non-empty text, e.g. "42", is handed to SetLongAsString for the MatchID column.
				' Its result is then written through the typed MatchID property, which calls
				' SetLong, so both paths end in the same setter.
				MatchID = MyBase.SetLongAsString(ColumnNames.MatchID, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_TournamentID As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.TournamentID)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
			End Set
		End Property

		''' <summary>
		''' Text view of a string column. A null column is returned as String.Empty, and assigning
		''' empty text or Nothing stores a database null.
		''' </summary>
		Public Overridable Property s_Events As String
			Get
				If Me.IsColumnNull(ColumnNames.Events) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Events)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Events)
			Else
				' Non-empty input goes through SetStringAsString, and the result is assigned via
				' the Events property, which calls SetString.
				Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
			End If
			End Set
		End Property

		''' <summary>
		''' Same null and empty rules as s_MatchID, converting through the Long helpers.
		''' </summary>
		Public Overridable Property s_GameNo As String
			Get
				If Me.IsColumnNull(ColumnNames.GameNo) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.GameNo)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.GameNo)
			Else
				GameNo = MyBase.SetLongAsString(ColumnNames.GameNo, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_MatchNo As String
			Get
				If Me.IsColumnNull(ColumnNames.MatchNo) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.MatchNo)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.MatchNo)
			Else
				MatchNo = MyBase.SetLongAsString(ColumnNames.MatchNo, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_Round As String
			Get
				If Me.IsColumnNull(ColumnNames.Round) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Round)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Round)
			Else
				Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_ID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.ID1) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.ID1)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.ID1)
			Else
				ID1 = MyBase.SetLongAsString(ColumnNames.ID1, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_ID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.ID2) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.ID2)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.ID2)
			Else
				ID2 = MyBase.SetLongAsString(ColumnNames.ID2, Value)
			End If
			End Set
		End Property

		''' <summary>
		''' Scores are already strings, so the round trip uses the string helpers. An empty score is
		''' stored as null, not as an empty string.
		''' </summary>
		Public Overridable Property s_Score2 As String
			Get
				If Me.IsColumnNull(ColumnNames.Score2) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Score2)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Score2)
			Else
				Score2 = MyBase.SetStringAsString(ColumnNames.Score2, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_Score1 As String
			Get
				If Me.IsColumnNull(ColumnNames.Score1) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Score1)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Score1)
			Else
				Score1 = MyBase.SetStringAsString(ColumnNames.Score1, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_Score3 As String
			Get
				If Me.IsColumnNull(ColumnNames.Score3) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Score3)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Score3)
			Else
				Score3 = MyBase.SetStringAsString(ColumnNames.Score3, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_WinID As String
			Get
				If Me.IsColumnNull(ColumnNames.WinID) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.WinID)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.WinID)
			Else
				WinID = MyBase.SetLongAsString(ColumnNames.WinID, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_PlayType As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayType) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.PlayType)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayType)
			Else
				PlayType = MyBase.SetStringAsString(ColumnNames.PlayType, Value)
			End If
			End Set
		End Property

		''' <summary>
		''' PlayerID1 goes through the Long helpers, so its text must hold a whole number, e.g.
		''' "17", to be stored.
		''' </summary>
		Public Overridable Property s_PlayerID1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID1) Then
					Return String.Empty
				End If
				Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerID1)
			Else
				PlayerID1 = MyBase.SetLongAsString(ColumnNames.PlayerID1, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_Name1 As String
			Get
				If Me.IsColumnNull(ColumnNames.Name1) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Name1)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Name1)
			Else
				Name1 = MyBase.SetStringAsString(ColumnNames.Name1, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_Country1 As String
			Get
				If Me.IsColumnNull(ColumnNames.Country1) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Country1)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Country1)
			Else
				Country1 = MyBase.SetStringAsString(ColumnNames.Country1, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_CountryCode1 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode1) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.CountryCode1)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryCode1)
			Else
				CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
			End If
			End Set
		End Property

		''' <summary>
		''' Unlike s_PlayerID1, this accessor uses the string helpers, because PlayerID2 is
		''' String-typed throughout this class.
		''' </summary>
		Public Overridable Property s_PlayerID2 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID2) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.PlayerID2)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.PlayerID2)
			Else
				' The result is assigned through the String PlayerID2 property, so no numeric
				' conversion happens on this path.
				PlayerID2 = MyBase.SetStringAsString(ColumnNames.PlayerID2, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_Name2 As String
			Get
				If Me.IsColumnNull(ColumnNames.Name2) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Name2)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Name2)
			Else
				Name2 = MyBase.SetStringAsString(ColumnNames.Name2, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_Country2 As String
			Get
				If Me.IsColumnNull(ColumnNames.Country2) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.Country2)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.Country2)
			Else
				Country2 = MyBase.SetStringAsString(ColumnNames.Country2, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_CountryCode2 As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode2) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.CountryCode2)
			Else
				CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_TournamentName As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentName) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.TournamentName)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.TournamentName)
			Else
				TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_HostCountry As String
			Get
				If Me.IsColumnNull(ColumnNames.HostCountry) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.HostCountry)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.HostCountry)
			Else
				HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
			End If
			End Set
		End Property

		Public Overridable Property s_HostCity As String
			Get
				If Me.IsColumnNull(ColumnNames.HostCity) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.HostCity)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.HostCity)
			Else
				HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
			End If
			End Set
		End Property

		''' <summary>
		''' Last text accessor. StartDate is kept as text, so this property passes it through the
		''' string helpers with no date handling. Empty text or Nothing stores a null.
		''' </summary>
		Public Overridable Property s_StartDate As String
			Get
				If Me.IsColumnNull(ColumnNames.StartDate) Then
					Return String.Empty
				End If
				Return MyBase.GetStringAsString(ColumnNames.StartDate)
			End Get
			Set

			If value = String.Empty Then
				Me.SetColumnNull(ColumnNames.StartDate)
			Else
				' Writes through the StartDate property, which calls SetString. The stored value
				' is exactly what SetStringAsString returns for the given text.
				StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
			End If
			End Set
		End Property


	#End Region  	
	
End Class
