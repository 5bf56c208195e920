' Maps the "V_Seeds_WD" query source onto a dOOdads SQLite entity whose fifteen columns are all
' read and written as strings. Filters and aggregates are built through the Where and Aggregate
' properties. Each of their column properties creates a parameter and registers it on the entity's
' Query, which LoadAll then loads against. Column values are reached through typed properties and
' through s_ twins that turn an empty string into a database null and back. Nested name classes
' hold the column, property and string-property names with small lookup tables. FlushData drops
' both clause objects so later filters start from fresh ones.
#Region "Data Object Imports"
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports MyGeneration.dOOdads

Imports Finisar.SQLite

#End Region

''' <summary>
''' Row entity for the "V_Seeds_WD" source. Its state is the base entity's current data plus two
''' lazily built clause objects that collect query parameters until they are flushed.
''' </summary>
Public Class V_Seeds_WD
	Inherits SQLiteEntity

	''' <summary>
	''' Query source and mapping name are set to the same string. Renaming the source means changing
	''' both lines, because the column constants below stay the same either way.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Seeds_WD"
		Me.MappingName = "V_Seeds_WD"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Collects filter conditions for one entity. Every WhereParameter it hands out is added to
    ''' that entity's Query at the moment it is created, not when a load runs.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity is kept as a BusinessEntity, so the clause reaches only its Query member and
        ''' never the typed column properties.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

#Region "TearOff's"
		''' <summary>
		''' Uncached path for building conditions. Each property read creates a new WhereParameter
		''' and adds it to the query. Reading TearOff.SeedNo twice therefore adds two separate
		''' conditions on SeedNo, which is how two bounds on one column can be expressed.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			Public ReadOnly Property SeedID() As WhereParameter
				Get
					' Parameters.SeedID returns a new SQLiteParameter on every call, so each
					' condition gets its own parameter object paired with the column name.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.SeedID, Parameters.SeedID)
					' Registration happens inside a property getter, so simply reading this
					' property changes the query that the next load will use.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID, Parameters.ID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property SeedNo() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.SeedNo, Parameters.SeedNo)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayersID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayersID1, Parameters.PlayersID1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName1, Parameters.CountryName1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode1, Parameters.CountryCode1)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID2, Parameters.CountryID2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName2, Parameters.CountryName2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode2, Parameters.CountryCode2)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back-reference to the owning clause. Being a nested class, this type may read the
			''' clause's Private _entity field through it.
			''' </summary>
			Private _clause as WhereClause
		End Class
		#End Region	

		''' <summary>
		''' Created once per WhereClause and then reused. It holds only the clause reference, so
		''' WhereClauseReset has no need to discard it.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Dim _tearOff As TearOffWhereParameter

		''' <summary>
		''' Both halves are needed. Flushing alone would leave cached parameters that are no longer
		''' on the query, so a later Where.SeedID would hand back an object that is not registered.
		''' Clearing the cache alone would leave the old conditions in the query.
		''' </summary>
		Public Sub WhereClauseReset()

		_SeedID_W = Nothing
	
		_TournamentID_W = Nothing
	
		_Events_W = Nothing
	
		_ID_W = Nothing
	
		_SeedNo_W = Nothing
	
		_PlayersID1_W = Nothing
	
		_PlayerName1_W = Nothing
	
		_CountryID1_W = Nothing
	
		_CountryName1_W = Nothing
	
		_CountryCode1_W = Nothing
	
		_PlayerID2_W = Nothing
	
		_PlayerName2_W = Nothing
	
		_CountryID2_W = Nothing
	
		_CountryName2_W = Nothing
	
		_CountryCode2_W = Nothing
	
			' Runs after the cache is cleared, so the query and the cached fields agree that no
			' conditions exist.
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' Cached path. The first read builds and registers a parameter through TearOff, and later
		''' reads return that same object without adding anything. Example: setting a value on
		''' Where.SeedID and then reading Where.SeedID again still yields one condition on SeedID
		''' until WhereClauseReset or FlushData.
		''' </summary>
		Public ReadOnly Property SeedID() As WhereParameter 
			Get
				If _SeedID_W Is Nothing Then
					_SeedID_W = TearOff.SeedID
				End If
				Return _SeedID_W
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
	
		''' <summary>
		''' Same caching rule for the ID column. A second, independent ID condition has to come from
		''' TearOff.ID instead.
		''' </summary>
		Public ReadOnly Property ID() As WhereParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property
	
		Public ReadOnly Property SeedNo() As WhereParameter 
			Get
				If _SeedNo_W Is Nothing Then
					_SeedNo_W = TearOff.SeedNo
				End If
				Return _SeedNo_W
			End Get
		End Property
	
		''' <summary>
		''' The column constant is "PlayersID1" while the second player's is "PlayerID2". Code that
		''' builds these names from strings must use each spelling exactly as declared.
		''' </summary>
		Public ReadOnly Property PlayersID1() As WhereParameter 
			Get
				If _PlayersID1_W Is Nothing Then
					_PlayersID1_W = TearOff.PlayersID1
				End If
				Return _PlayersID1_W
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
	
		Public ReadOnly Property CountryID1() As WhereParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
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
	
		''' <summary>
		''' Condition on the second player's ID column, cached like the others. It adds nothing to
		''' the query until first read.
		''' </summary>
		Public ReadOnly Property PlayerID2() As WhereParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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
	
		Public ReadOnly Property CountryID2() As WhereParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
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
		''' Cache slots, one per column. Nothing means no condition on that column has been created
		''' since the clause was built or last reset.
		''' </summary>
		Private _SeedID_W As WhereParameter = Nothing
	
		Private _TournamentID_W As WhereParameter = Nothing
	
		Private _Events_W As WhereParameter = Nothing
	
		Private _ID_W As WhereParameter = Nothing
	
		Private _SeedNo_W As WhereParameter = Nothing
	
		Private _PlayersID1_W As WhereParameter = Nothing
	
		Private _PlayerName1_W As WhereParameter = Nothing
	
		Private _CountryID1_W As WhereParameter = Nothing
	
		Private _CountryName1_W As WhereParameter = Nothing
	
		Private _CountryCode1_W As WhereParameter = Nothing
	
		Private _PlayerID2_W As WhereParameter = Nothing
	
		Private _PlayerName2_W As WhereParameter = Nothing
	
		Private _CountryID2_W As WhereParameter = Nothing
	
		Private _CountryName2_W As WhereParameter = Nothing
	
		Private _CountryCode2_W As WhereParameter = Nothing
	

		''' <summary>
		''' Owning entity, set once in the constructor. Both this class and its tear-off go through
		''' it to reach the shared Query.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	

	''' <summary>
	''' One WhereClause per entity, created on first use. It lives until FlushData sets the field
	''' back to Nothing, after which the next read builds a new one.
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
    ''' Mirrors WhereClause for aggregate expressions. The differences are that it creates
    ''' AggregateParameter objects and registers them with AddAggregateParameter on the same entity
    ''' Query.
    ''' </summary>
    Public Class AggregateClause

        Public Sub New(ByVal entity As BusinessEntity)
            Me._entity = entity
        End Sub

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each property read here adds another aggregate parameter for its column. Use it when one
		''' column needs more than one aggregate, for example two different functions over SeedNo.
		''' </summary>
		Public class TearOffAggregateParameter

		Public Sub New(ByVal clause As AggregateClause)
			Me._clause = clause
		End Sub
	
			Public ReadOnly Property SeedID() As AggregateParameter
				Get
					' The local is named where but holds an AggregateParameter, built from the
					' column constant and a fresh string-typed SQLiteParameter.
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.SeedID, Parameters.SeedID)
					' As with where conditions, the parameter joins the query as soon as this
					' getter runs.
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

			Public ReadOnly Property Events() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Events, Parameters.Events)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.ID, Parameters.ID)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property SeedNo() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.SeedNo, Parameters.SeedNo)
					Me._clause._entity.Query.AddAggregateParameter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayersID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayersID1, Parameters.PlayersID1)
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

			''' <summary>
			''' Aggregate on the first player's country ID. It is registered on read like every
			''' other tear-off property.
			''' </summary>
			Public ReadOnly Property CountryID1() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID1, Parameters.CountryID1)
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

			Public ReadOnly Property PlayerID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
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

			Public ReadOnly Property CountryID2() As AggregateParameter
				Get
					Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID2, Parameters.CountryID2)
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


			''' <summary>
			''' Reference back to the AggregateClause, used to reach its private _entity field.
			''' </summary>
			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' Lazily built and kept for the life of this AggregateClause. AggregateClauseReset does
		''' not touch it.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Dim _tearOff As TearOffAggregateParameter

		''' <summary>
		''' Clears every cached aggregate parameter and then empties the query's aggregate list,
		''' keeping the cache and the query consistent. The WhereClause cache and the query's where
		''' parameters are left untouched.
		''' </summary>
		Public Sub AggregateClauseReset()

		_SeedID_W = Nothing
	
		_TournamentID_W = Nothing
	
		_Events_W = Nothing
	
		_ID_W = Nothing
	
		_SeedNo_W = Nothing
	
		_PlayersID1_W = Nothing
	
		_PlayerName1_W = Nothing
	
		_CountryID1_W = Nothing
	
		_CountryName1_W = Nothing
	
		_CountryCode1_W = Nothing
	
		_PlayerID2_W = Nothing
	
		_PlayerName2_W = Nothing
	
		_CountryID2_W = Nothing
	
		_CountryName2_W = Nothing
	
		_CountryCode2_W = nothing
	    	
			' Flushes only aggregate parameters. Filters added through Where survive an aggregate
			' reset.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' First read creates and registers the SeedID aggregate parameter, and later reads return
		''' the cached object. This keeps one aggregate per column until reset.
		''' </summary>
		Public ReadOnly Property SeedID() As AggregateParameter 
			Get
				If _SeedID_W Is Nothing Then
					_SeedID_W = TearOff.SeedID
				End If
				Return _SeedID_W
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
	
		Public ReadOnly Property ID() As AggregateParameter 
			Get
				If _ID_W Is Nothing Then
					_ID_W = TearOff.ID
				End If
				Return _ID_W
			End Get
		End Property
	
		Public ReadOnly Property SeedNo() As AggregateParameter 
			Get
				If _SeedNo_W Is Nothing Then
					_SeedNo_W = TearOff.SeedNo
				End If
				Return _SeedNo_W
			End Get
		End Property
	
		Public ReadOnly Property PlayersID1() As AggregateParameter 
			Get
				If _PlayersID1_W Is Nothing Then
					_PlayersID1_W = TearOff.PlayersID1
				End If
				Return _PlayersID1_W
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
	
		Public ReadOnly Property CountryID1() As AggregateParameter 
			Get
				If _CountryID1_W Is Nothing Then
					_CountryID1_W = TearOff.CountryID1
				End If
				Return _CountryID1_W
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
	
		''' <summary>
		''' Aggregate on the second player's ID column, with the same create-once-then-reuse
		''' behavior.
		''' </summary>
		Public ReadOnly Property PlayerID2() As AggregateParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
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
	
		Public ReadOnly Property CountryID2() As AggregateParameter 
			Get
				If _CountryID2_W Is Nothing Then
					_CountryID2_W = TearOff.CountryID2
				End If
				Return _CountryID2_W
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
	

		''' <summary>
		''' Per-column aggregate cache. A slot is Nothing until its property is first read, and
		''' again after AggregateClauseReset.
		''' </summary>
		Private _SeedID_W As AggregateParameter = Nothing
	
		Private _TournamentID_W As AggregateParameter = Nothing
	
		Private _Events_W As AggregateParameter = Nothing
	
		Private _ID_W As AggregateParameter = Nothing
	
		Private _SeedNo_W As AggregateParameter = Nothing
	
		Private _PlayersID1_W As AggregateParameter = Nothing
	
		Private _PlayerName1_W As AggregateParameter = Nothing
	
		Private _CountryID1_W As AggregateParameter = Nothing
	
		Private _CountryName1_W As AggregateParameter = Nothing
	
		Private _CountryCode1_W As AggregateParameter = Nothing
	
		Private _PlayerID2_W As AggregateParameter = Nothing
	
		Private _PlayerName2_W As AggregateParameter = Nothing
	
		Private _CountryID2_W As AggregateParameter = Nothing
	
		Private _CountryName2_W As AggregateParameter = Nothing
	
		Private _CountryCode2_W As AggregateParameter = Nothing
	

		''' <summary>
		''' Entity whose Query receives every aggregate parameter made by this clause.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	

	''' <summary>
	''' Built on first access and discarded by FlushData, so aggregates do not carry over to a new
	''' data set.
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

	Protected Overrides Function GetInsertCommand() As IDbCommand
	
		Return Nothing

	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	
		Return Nothing

	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand

		Return Nothing
	
	End Function
	
	''' <summary>
	''' Adds no defaults of its own. The new row's columns keep whatever the base AddNew gives them,
	''' and the s_ getters read null columns as empty strings.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
					
	End Sub
	
	''' <summary>
	''' Dropping the clause objects first means the next Where or Aggregate read starts with empty
	''' caches. The base FlushData then handles the entity's data and query state.
	''' </summary>
	Public Overrides Sub FlushData()
		' Only the clause objects are released here. The query's own parameter lists are left to
		' the base class.
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Calls the query's Load with "AND" and returns its Boolean result. It does not call
	''' WhereClauseReset, so any conditions already added through Where are still on Me.Query when
	''' Load runs.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return Me.Query.Load("AND")
	
	End Function
	

	''' <summary>
	''' Typed access to SeedID, read and written as a String through the base entity by column name.
	''' The s_SeedID setter also routes its writes through this property.
	''' </summary>
	Public Overridable Property SeedID As String
		Get
			Return MyBase.GetString(ColumnNames.SeedID)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.SeedID, Value)
		End Set
	End Property

	Public Overridable Property TournamentID As String
		Get
			Return MyBase.GetString(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.TournamentID, Value)
		End Set
	End Property

	Public Overridable Property Events As String
		Get
			Return MyBase.GetString(ColumnNames.Events)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Events, Value)
		End Set
	End Property

	''' <summary>
	''' ID is stored as a String like every other column, matching the DbType.String used for it in
	''' Parameters.
	''' </summary>
	Public Overridable Property ID As String
		Get
			Return MyBase.GetString(ColumnNames.ID)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.ID, Value)
		End Set
	End Property

	Public Overridable Property SeedNo As String
		Get
			Return MyBase.GetString(ColumnNames.SeedNo)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.SeedNo, Value)
		End Set
	End Property

	''' <summary>
	''' Column name constant PlayersID1, with the extra "s", is the key used for both reading and
	''' writing.
	''' </summary>
	Public Overridable Property PlayersID1 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayersID1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayersID1, Value)
		End Set
	End Property

	Public Overridable Property PlayerName1 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName1, Value)
		End Set
	End Property

	Public Overridable Property CountryID1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryID1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryID1, Value)
		End Set
	End Property

	Public Overridable Property CountryName1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName1, Value)
		End Set
	End Property

	Public Overridable Property CountryCode1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode1, Value)
		End Set
	End Property

	''' <summary>
	''' Second player's ID, accessed under the "PlayerID2" column name.
	''' </summary>
	Public Overridable Property PlayerID2 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerID2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerID2, Value)
		End Set
	End Property

	Public Overridable Property PlayerName2 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName2, Value)
		End Set
	End Property

	Public Overridable Property CountryID2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryID2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryID2, Value)
		End Set
	End Property

	Public Overridable Property CountryName2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName2, Value)
		End Set
	End Property

	Public Overridable Property CountryCode2 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode2)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode2, Value)
		End Set
	End Property


	''' <summary>
	''' String view of SeedID. A null column reads as String.Empty, so callers cannot tell a null
	''' apart from a stored empty string through this property.
	''' </summary>
	Public Overridable Property s_SeedID As String
		Get
			If Me.IsColumnNull(ColumnNames.SeedID) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.SeedID)
			End If
		End Get
		Set(ByVal Value As String)
			' In VB, comparing Nothing with String.Empty using = is True. Assigning either "" or
			' Nothing to s_SeedID therefore sets the column to null.
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.SeedID)
			Else
				' The converted value is written through the overridable SeedID property rather
				' than straight to the column. An override of SeedID therefore also sees writes
				' made through s_SeedID.
				Me.SeedID = MyBase.SetStringAsString(ColumnNames.SeedID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull(ColumnNames.TournamentID) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.TournamentID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.TournamentID)
			Else
				Me.TournamentID = MyBase.SetStringAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_Events As String
		Get
			If Me.IsColumnNull(ColumnNames.Events) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.Events)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.Events)
			Else
				Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
			End If
		End Set
	End Property

	Public Overridable Property s_ID As String
		Get
			If Me.IsColumnNull(ColumnNames.ID) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.ID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.ID)
			Else
				Me.ID = MyBase.SetStringAsString(ColumnNames.ID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Worked case: s_SeedNo = "3" stores "3" via SeedNo, and reading s_SeedNo gives "3". Then
	''' s_SeedNo = "" makes the column null, and reading s_SeedNo gives "" again, not Nothing.
	''' </summary>
	Public Overridable Property s_SeedNo As String
		Get
			If Me.IsColumnNull(ColumnNames.SeedNo) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.SeedNo)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.SeedNo)
			Else
				Me.SeedNo = MyBase.SetStringAsString(ColumnNames.SeedNo, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' String view of the PlayersID1 column, with the same null and empty-string mapping as the
	''' other s_ properties.
	''' </summary>
	Public Overridable Property s_PlayersID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayersID1) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayersID1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayersID1)
			Else
				Me.PlayersID1 = MyBase.SetStringAsString(ColumnNames.PlayersID1, Value)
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
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName1)
			Else
				Me.PlayerName1 = MyBase.SetStringAsString(ColumnNames.PlayerName1, Value)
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
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID1)
			Else
				Me.CountryID1 = MyBase.SetStringAsString(ColumnNames.CountryID1, Value)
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
			If String.Empty = Value Then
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
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode1)
			Else
				Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Null or empty handling for the second player's ID. Its setter writes through PlayerID2.
	''' </summary>
	Public Overridable Property s_PlayerID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerID2)
			Else
				Me.PlayerID2 = MyBase.SetStringAsString(ColumnNames.PlayerID2, Value)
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
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.PlayerName2)
			Else
				Me.PlayerName2 = MyBase.SetStringAsString(ColumnNames.PlayerName2, Value)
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
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryID2)
			Else
				Me.CountryID2 = MyBase.SetStringAsString(ColumnNames.CountryID2, Value)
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
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryName2)
			Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Last of the s_ properties. The order of the s_ properties follows the ColumnNames constants.
	''' </summary>
	Public Overridable Property s_CountryCode2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2) Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = Value Then
				Me.SetColumnNull(ColumnNames.CountryCode2)
			Else
				Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
			End If
		End Set
	End Property

	
    ''' <summary>
    ''' Factory for the query parameters used by both tear-off classes. Every property is Shared and
    ''' returns a new SQLiteParameter per call, named after its column and typed DbType.String. This
    ''' is why two conditions on one column never share a parameter object.
    ''' </summary>
    Protected Class Parameters
							
		Public Shared ReadOnly Property SeedID As SQLiteParameter
			Get
				' Parameter name is the bare column name. Any change to a ColumnNames constant
				' changes the parameter name with it.
				Return New SQLiteParameter(ColumnNames.SeedID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property SeedNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.SeedNo, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayersID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayersID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID1, DbType.String)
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

		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName2, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID2, DbType.String)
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

	End Class	

#Region "ColumnNames"
	''' <summary>
	''' Column names as constants. The where and aggregate tear-offs, Parameters and the typed
	''' properties all key off these values, so a column rename is made here once.
	''' </summary>
	Public class ColumnNames
		
        Public Const SeedID As String = "SeedID"
        Public Const TournamentID As String = "TournamentID"
        Public Const Events As String = "Events"
        Public Const ID As String = "ID"
        Public Const SeedNo As String = "SeedNo"
        Public Const PlayersID1 As String = "PlayersID1"
        Public Const PlayerName1 As String = "PlayerName1"
        Public Const CountryID1 As String = "CountryID1"
        Public Const CountryName1 As String = "CountryName1"
        Public Const CountryCode1 As String = "CountryCode1"
        Public Const PlayerID2 As String = "PlayerID2"
        Public Const PlayerName2 As String = "PlayerName2"
        Public Const CountryID2 As String = "CountryID2"
        Public Const CountryName2 As String = "CountryName2"
        Public Const CountryCode2 As String = "CountryCode2"

		''' <summary>
		''' Shared across all entities and built only on the first ToPropertyName call. This class's
		''' table is separate from the one in PropertyNames.
		''' </summary>
		Shared ht As Hashtable = Nothing
				
		''' <summary>
		''' Looks up a column name and returns the matching property name. Every key and value here
		''' are identical, so a known name comes back unchanged. Example: ToPropertyName("SeedNo")
		''' gives "SeedNo", while ToPropertyName("seedno") gives Nothing, because a default
		''' Hashtable compares keys case-sensitively.
		''' </summary>
		Public Shared Function ToPropertyName(ByVal columnName As String) As String
		
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				' Inside this class, SeedID resolves to the ColumnNames constant. Each entry
				' therefore maps a column name to itself.
				ht(SeedID) = ColumnNames.SeedID
				ht(TournamentID) = ColumnNames.TournamentID
				ht(Events) = ColumnNames.Events
				ht(ID) = ColumnNames.ID
				ht(SeedNo) = ColumnNames.SeedNo
				ht(PlayersID1) = ColumnNames.PlayersID1
				ht(PlayerName1) = ColumnNames.PlayerName1
				ht(CountryID1) = ColumnNames.CountryID1
				ht(CountryName1) = ColumnNames.CountryName1
				ht(CountryCode1) = ColumnNames.CountryCode1
				ht(PlayerID2) = ColumnNames.PlayerID2
				ht(PlayerName2) = ColumnNames.PlayerName2
				ht(CountryID2) = ColumnNames.CountryID2
				ht(CountryName2) = ColumnNames.CountryName2
				ht(CountryCode2) = ColumnNames.CountryCode2

			End If
			
			' A missing key makes the Hashtable indexer return Nothing, and CType of Nothing to
			' String stays Nothing. Callers must handle Nothing for unknown names.
			Return CType(ht(columnName), String)
			
		End Function

	End class	
#End Region	

#Region "PropertyNames"
	''' <summary>
	''' Property names as constants. They equal the column names one for one, which is what lets
	''' both lookup tables be identity maps.
	''' </summary>
	Public class PropertyNames
		
        Public Const SeedID As String = "SeedID"
        Public Const TournamentID As String = "TournamentID"
        Public Const Events As String = "Events"
        Public Const ID As String = "ID"
        Public Const SeedNo As String = "SeedNo"
        Public Const PlayersID1 As String = "PlayersID1"
        Public Const PlayerName1 As String = "PlayerName1"
        Public Const CountryID1 As String = "CountryID1"
        Public Const CountryName1 As String = "CountryName1"
        Public Const CountryCode1 As String = "CountryCode1"
        Public Const PlayerID2 As String = "PlayerID2"
        Public Const PlayerName2 As String = "PlayerName2"
        Public Const CountryID2 As String = "CountryID2"
        Public Const CountryName2 As String = "CountryName2"
        Public Const CountryCode2 As String = "CountryCode2"

		''' <summary>
		''' Separate shared table for this class. It is filled on the first ToColumnName call and
		''' reused afterwards.
		''' </summary>
		Shared ht As Hashtable = Nothing
				
		''' <summary>
		''' Reverse lookup from property name to column name. With identical names it returns the
		''' input for any of the fifteen properties, and Nothing for anything else, including "s_"
		''' names.
		''' </summary>
		Public Shared Function ToColumnName(ByVal propertyName As String) As String
		
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(SeedID) = PropertyNames.SeedID
				ht(TournamentID) = PropertyNames.TournamentID
				ht(Events) = PropertyNames.Events
				ht(ID) = PropertyNames.ID
				ht(SeedNo) = PropertyNames.SeedNo
				ht(PlayersID1) = PropertyNames.PlayersID1
				ht(PlayerName1) = PropertyNames.PlayerName1
				ht(CountryID1) = PropertyNames.CountryID1
				ht(CountryName1) = PropertyNames.CountryName1
				ht(CountryCode1) = PropertyNames.CountryCode1
				ht(PlayerID2) = PropertyNames.PlayerID2
				ht(PlayerName2) = PropertyNames.PlayerName2
				ht(CountryID2) = PropertyNames.CountryID2
				ht(CountryName2) = PropertyNames.CountryName2
				ht(CountryCode2) = PropertyNames.CountryCode2

			End If
			
			' Same rule as ToPropertyName: an unknown or wrongly cased name yields Nothing rather
			' than an exception.
			Return CType(ht(propertyName), String)
			
		End Function

	End class	
#End Region	

#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ string-view properties, each the property name prefixed with "s_". For
	''' example, StringPropertyNames.SeedNo is "s_SeedNo". Unlike the two classes above, no lookup
	''' function is provided here.
	''' </summary>
	Public class StringPropertyNames
		
        Public Const SeedID As String = "s_SeedID"
        Public Const TournamentID As String = "s_TournamentID"
        Public Const Events As String = "s_Events"
        Public Const ID As String = "s_ID"
        Public Const SeedNo As String = "s_SeedNo"
        Public Const PlayersID1 As String = "s_PlayersID1"
        Public Const PlayerName1 As String = "s_PlayerName1"
        Public Const CountryID1 As String = "s_CountryID1"
        Public Const CountryName1 As String = "s_CountryName1"
        Public Const CountryCode1 As String = "s_CountryCode1"
        Public Const PlayerID2 As String = "s_PlayerID2"
        Public Const PlayerName2 As String = "s_PlayerName2"
        Public Const CountryID2 As String = "s_CountryID2"
        Public Const CountryName2 As String = "s_CountryName2"
        Public Const CountryCode2 As String = "s_CountryCode2"

	End class		
#End Region		
	
End Class
