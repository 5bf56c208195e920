' Maps the SQLite query source V_PointsWon onto a dOOdads entity with a typed property and a
' string property for each of its thirteen columns. Filters and aggregates are built through the
' Where and Aggregate properties. Each column property there creates a WhereParameter or
' AggregateParameter from the ColumnNames constant and a SQLiteParameter from Parameters, adds it
' to the entity's Query, and caches it so later reads return the same object. The TearOff objects
' skip that cache and add a new parameter on every read. LoadAll runs whatever the Query holds,
' and the Reset methods or FlushData drop the cached parameters so a new query can be built. The
' s_ properties show each column as text, with the empty string standing for a database null.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

''' <summary>
''' Entity bound to V_PointsWon. Every column name used by the nested classes below must match a
''' column that source returns, because each accessor looks up its value by the ColumnNames string.
''' </summary>
Public Class V_PointsWon
	Inherits SQLiteEntity

	''' <summary>
	''' Sets the query source and the mapping name to the same string. A different value for either
	''' would point every load and column lookup in this class at another source.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_PointsWon"
		Me.MappingName = "V_PointsWon"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Builds equality filters for the entity's Query. Each instance is tied to one entity, set in
    ''' its constructor, and remembers at most one parameter per column until WhereClauseReset
    ''' clears them.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
		''' <summary>
		''' Column properties here are not cached: every read adds a new condition to the Query. Use
		''' this path to put more than one condition on the same column.
		''' </summary>
		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub

			''' <summary>
			''' Pattern shared by every property in this class: build a WhereParameter from the
			''' column name, a new typed SQLiteParameter and the Equal operand, add it to the Query,
			''' and return it so the caller can set its value or change its operand. Reading
			''' Where.TearOff.WonID twice adds two separate WonID conditions.
			''' </summary>
			Public ReadOnly Property WonID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WonID, Parameters.WonID, WhereParameter.Operand.Equal)
					' _entity is a private field of WhereClause. Nested VB classes can reach
					' private members of the class that contains them, so no public accessor is
					' needed.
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

			Public ReadOnly Property CompletedDate() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CompletedDate, Parameters.CompletedDate, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Events() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Events, Parameters.Events, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property ID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.ID, Parameters.ID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Points() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Points, Parameters.Points, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Round() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round, WhereParameter.Operand.Equal)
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

			Public ReadOnly Property TournamentName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentName, Parameters.TournamentName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Name() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Name, Parameters.Name, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PermanentHost() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PermanentHost, Parameters.PermanentHost, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Owning clause, set once by the constructor. Every property reaches the entity's
			''' Query through it.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' Pattern shared by every column property of WhereClause: the first read creates the
		''' parameter through TearOff, which also adds it to the Query, and stores it. Later reads
		''' return the stored object and add nothing. Setting Where.Points twice therefore changes
		''' one condition instead of adding a second.
		''' </summary>
		Public ReadOnly Property WonID() As WhereParameter 
		Get
			If _WonID_W Is Nothing Then _WonID_W = TearOff.WonID
			Return _WonID_W
		End Get
		End Property
		
		Public ReadOnly Property TournamentID() As WhereParameter 
		Get
			If _TournamentID_W Is Nothing Then _TournamentID_W = TearOff.TournamentID
			Return _TournamentID_W
		End Get
		End Property
		
		Public ReadOnly Property CompletedDate() As WhereParameter 
		Get
			If _CompletedDate_W Is Nothing Then _CompletedDate_W = TearOff.CompletedDate
			Return _CompletedDate_W
		End Get
		End Property
		
		Public ReadOnly Property Events() As WhereParameter 
		Get
			If _Events_W Is Nothing Then _Events_W = TearOff.Events
			Return _Events_W
		End Get
		End Property
		
		Public ReadOnly Property ID() As WhereParameter 
		Get
			If _ID_W Is Nothing Then _ID_W = TearOff.ID
			Return _ID_W
		End Get
		End Property
		
		Public ReadOnly Property Points() As WhereParameter 
		Get
			If _Points_W Is Nothing Then _Points_W = TearOff.Points
			Return _Points_W
		End Get
		End Property
		
		Public ReadOnly Property Round() As WhereParameter 
		Get
			If _Round_W Is Nothing Then _Round_W = TearOff.Round
			Return _Round_W
		End Get
		End Property
		
		Public ReadOnly Property HostCountry() As WhereParameter 
		Get
			If _HostCountry_W Is Nothing Then _HostCountry_W = TearOff.HostCountry
			Return _HostCountry_W
		End Get
		End Property
		
		Public ReadOnly Property HostCity() As WhereParameter 
		Get
			If _HostCity_W Is Nothing Then _HostCity_W = TearOff.HostCity
			Return _HostCity_W
		End Get
		End Property
		
		Public ReadOnly Property StartDate() As WhereParameter 
		Get
			If _StartDate_W Is Nothing Then _StartDate_W = TearOff.StartDate
			Return _StartDate_W
		End Get
		End Property
		
		Public ReadOnly Property TournamentName() As WhereParameter 
		Get
			If _TournamentName_W Is Nothing Then _TournamentName_W = TearOff.TournamentName
			Return _TournamentName_W
		End Get
		End Property
		
		Public ReadOnly Property Name() As WhereParameter 
		Get
			If _Name_W Is Nothing Then _Name_W = TearOff.Name
			Return _Name_W
		End Get
		End Property
		
		Public ReadOnly Property PermanentHost() As WhereParameter 
		Get
			If _PermanentHost_W Is Nothing Then _PermanentHost_W = TearOff.PermanentHost
			Return _PermanentHost_W
		End Get
		End Property

		''' <summary>
		''' Cache of one parameter per column. Each stays Nothing until its property is first read,
		''' and WhereClauseReset sets it back to Nothing.
		''' </summary>
		Private _WonID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _CompletedDate_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID_W As WhereParameter = Nothing
		Private _Points_W As WhereParameter = Nothing
		Private _Round_W As WhereParameter = Nothing
		Private _HostCountry_W As WhereParameter = Nothing
		Private _HostCity_W As WhereParameter = Nothing
		Private _StartDate_W As WhereParameter = Nothing
		Private _TournamentName_W As WhereParameter = Nothing
		Private _Name_W As WhereParameter = Nothing
		Private _PermanentHost_W As WhereParameter = Nothing

			''' <summary>
			''' Both halves are needed. Clearing only the cache fields would leave the old
			''' conditions in the Query. Flushing only the Query would leave cached objects that no
			''' longer belong to it, and later reads would return them without adding them back.
			''' </summary>
			Public Sub WhereClauseReset()

			_WonID_W = Nothing
			_TournamentID_W = Nothing
			_CompletedDate_W = Nothing
			_Events_W = Nothing
			_ID_W = Nothing
			_Points_W = Nothing
			_Round_W = Nothing
			_HostCountry_W = Nothing
			_HostCity_W = Nothing
			_StartDate_W = Nothing
			_TournamentName_W = Nothing
			_Name_W = Nothing
			_PermanentHost_W = Nothing
				Me._entity.Query.FlushWhereParameters()
	
			End Sub
	
		''' <summary>
		''' Entity whose Query receives every parameter built by this clause and its TearOff.
		''' </summary>
		Private _entity As BusinessEntity
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Creates the TearOff helper on first use and then reuses it. The helper holds no
		''' per-column state, so one instance per clause is enough.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffWhereParameter
	End Class

	''' <summary>
	''' Creates the clause on first access, bound to this entity. The same instance, with its cached
	''' parameters, is returned until FlushData drops it.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property
	
	''' <summary>
	''' Stays Nothing until Where is first read, and becomes Nothing again in FlushData.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
#End Region	

#Region "Aggregate Clause"
	''' <summary>
	''' Aggregate counterpart of WhereClause. It keeps the same caching and reset rules, but its
	''' parameters go to the Query's aggregate list instead of its where list.
	''' </summary>
	Public Class AggregateClause

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each property read here adds a new AggregateParameter to the Query, so the same column
		''' can be aggregated more than once.
		''' </summary>
		Public class TearOffAggregateParameter

		Public Sub New(ByVal clause As AggregateClause)
			Me._clause = clause
		End Sub
	
		''' <summary>
		''' Pattern shared by every property in this class. No operand is given, unlike the where
		''' tear-off. The variable is named where, but the object is added through
		''' AddAggregateParameter.
		''' </summary>
		Public ReadOnly Property WonID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WonID, Parameters.WonID)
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

		Public ReadOnly Property CompletedDate() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CompletedDate, Parameters.CompletedDate)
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

		Public ReadOnly Property Points() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Points, Parameters.Points)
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

		Public ReadOnly Property TournamentName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentName, Parameters.TournamentName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Name() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Name, Parameters.Name)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PermanentHost() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PermanentHost, Parameters.PermanentHost)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Owning AggregateClause, set by the constructor. Its private _entity gives the
			''' properties above access to the Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' The first read creates the parameter and adds it to the Query through TearOff. Later
		''' reads return the cached object, so reading Aggregate.Points twice still yields one
		''' aggregate on Points.
		''' </summary>
		Public ReadOnly Property WonID() As AggregateParameter 
		Get
			If _WonID_W Is Nothing Then _WonID_W = TearOff.WonID
			Return _WonID_W
		End Get
		End Property

		Public ReadOnly Property TournamentID() As AggregateParameter 
		Get
			If _TournamentID_W Is Nothing Then _TournamentID_W = TearOff.TournamentID
			Return _TournamentID_W
		End Get
		End Property

		Public ReadOnly Property CompletedDate() As AggregateParameter 
		Get
			If _CompletedDate_W Is Nothing Then _CompletedDate_W = TearOff.CompletedDate
			Return _CompletedDate_W
		End Get
		End Property

		Public ReadOnly Property Events() As AggregateParameter 
		Get
			If _Events_W Is Nothing Then _Events_W = TearOff.Events
			Return _Events_W
		End Get
		End Property

		Public ReadOnly Property ID() As AggregateParameter 
		Get
			If _ID_W Is Nothing Then _ID_W = TearOff.ID
			Return _ID_W
		End Get
		End Property

		Public ReadOnly Property Points() As AggregateParameter 
		Get
			If _Points_W Is Nothing Then _Points_W = TearOff.Points
			Return _Points_W
		End Get
		End Property

		Public ReadOnly Property Round() As AggregateParameter 
		Get
			If _Round_W Is Nothing Then _Round_W = TearOff.Round
			Return _Round_W
		End Get
		End Property

		Public ReadOnly Property HostCountry() As AggregateParameter 
		Get
			If _HostCountry_W Is Nothing Then _HostCountry_W = TearOff.HostCountry
			Return _HostCountry_W
		End Get
		End Property

		Public ReadOnly Property HostCity() As AggregateParameter 
		Get
			If _HostCity_W Is Nothing Then _HostCity_W = TearOff.HostCity
			Return _HostCity_W
		End Get
		End Property

		Public ReadOnly Property StartDate() As AggregateParameter 
		Get
			If _StartDate_W Is Nothing Then _StartDate_W = TearOff.StartDate
			Return _StartDate_W
		End Get
		End Property

		Public ReadOnly Property TournamentName() As AggregateParameter 
		Get
			If _TournamentName_W Is Nothing Then _TournamentName_W = TearOff.TournamentName
			Return _TournamentName_W
		End Get
		End Property

		Public ReadOnly Property Name() As AggregateParameter 
		Get
			If _Name_W Is Nothing Then _Name_W = TearOff.Name
			Return _Name_W
		End Get
		End Property

		Public ReadOnly Property PermanentHost() As AggregateParameter 
		Get
			If _PermanentHost_W Is Nothing Then _PermanentHost_W = TearOff.PermanentHost
			Return _PermanentHost_W
		End Get
		End Property

		''' <summary>
		''' Cached aggregate parameters. Each is Nothing until first read, and AggregateClauseReset
		''' clears them.
		''' </summary>
		Private _WonID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _CompletedDate_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID_W As AggregateParameter = Nothing
		Private _Points_W As AggregateParameter = Nothing
		Private _Round_W As AggregateParameter = Nothing
		Private _HostCountry_W As AggregateParameter = Nothing
		Private _HostCity_W As AggregateParameter = Nothing
		Private _StartDate_W As AggregateParameter = Nothing
		Private _TournamentName_W As AggregateParameter = Nothing
		Private _Name_W As AggregateParameter = Nothing
		Private _PermanentHost_W As AggregateParameter = Nothing

			''' <summary>
			''' Clears the cache fields and flushes the Query's aggregate list together, for the
			''' same reason as WhereClauseReset: doing only one would leave the cache and the Query
			''' out of step.
			''' </summary>
			Public Sub AggregateClauseReset()

		_WonID_W = Nothing
		_TournamentID_W = Nothing
		_CompletedDate_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_Points_W = Nothing
		_Round_W = Nothing
		_HostCountry_W = Nothing
		_HostCity_W = Nothing
		_StartDate_W = Nothing
		_TournamentName_W = Nothing
		_Name_W = Nothing
		_PermanentHost_W = Nothing
				Me._entity.Query.FlushAggregateParameters()

			End Sub
	
		Private _entity As BusinessEntity
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Helper created on first use and reused afterwards. It carries no state apart from its
		''' owning clause.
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
	End Class

	''' <summary>
	''' Created on first access and bound to this entity. FlushData drops it, so the next read
	''' builds a new clause with an empty cache.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause	= New AggregateClause(Me)
			End If
	
			Return _aggregateClause
		End Get
	End Property
		
	Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' This override, like the update and delete overrides below, returns Nothing instead of a
	''' command object. This class builds no SQL for writing rows.
	''' </summary>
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
	''' Builds the typed parameters used by both clause types. Each read returns a new
	''' SQLiteParameter, so separate where or aggregate parameters never share one parameter object.
	''' </summary>
	Protected Class Parameters
	
		Public Shared ReadOnly Property WonID As SQLiteParameter
			Get
				' WonID, TournamentID, ID, Points and PermanentHost are bound as Int64, matching
				' the Long properties below.
				Return New SQLiteParameter(ColumnNames.WonID, DbType.Int64)
			End Get
		End Property
	
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property
	
		Public Shared ReadOnly Property CompletedDate As SQLiteParameter
			Get
				' CompletedDate and StartDate are bound as text, not as a date type, matching
				' their String properties.
				Return New SQLiteParameter(ColumnNames.CompletedDate, DbType.String)
			End Get
		End Property
	
		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events, DbType.String)
			End Get
		End Property
	
		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID, DbType.Int64)
			End Get
		End Property
	
		Public Shared ReadOnly Property Points As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Points, DbType.Int64)
			End Get
		End Property
	
		Public Shared ReadOnly Property Round As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Round, DbType.String)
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
				Return New SQLiteParameter(ColumnNames.StartDate, DbType.String)
			End Get
		End Property
	
		Public Shared ReadOnly Property TournamentName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentName, DbType.String)
			End Get
		End Property
	
		Public Shared ReadOnly Property Name As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Name, DbType.String)
			End Get
		End Property
	
		Public Shared ReadOnly Property PermanentHost As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PermanentHost, DbType.Int64)
			End Get
		End Property
	
	End Class
	
	''' <summary>
	''' Only forwards to the base AddNew. The override adds no column defaults of its own.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub
	
	''' <summary>
	''' Drops the where and aggregate clause objects before the base flush. The next read of Where
	''' or Aggregate then starts with empty caches and cannot return parameters built for earlier
	''' data.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing
		MyBase.FlushData()
	End Sub
	
	
	''' <summary>
	''' Hands "AND" to Query.Load and returns its Boolean result. Any where parameters already added
	''' through Where remain in the Query, so they still take part in this load.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return MyBase.Query.Load("AND")
	
	End Function
	
	''' <summary>
	''' Pattern shared by the typed properties: each reads or writes the current row's column
	''' through the base GetLong or SetLong, keyed by the ColumnNames constant. They are
	''' Overridable, and the s_ setters write through them, so a subclass override also sees values
	''' set as text.
	''' </summary>
	Public Overridable Property WonID As Long
		Get
			Return MyBase.GetLong(ColumnNames.WonID)
		End Get
		Set(ByVal Value As Long)	
				MyBase.SetLong(ColumnNames.WonID, Value)
		End Set
	End Property
	
	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong(ColumnNames.TournamentID)
		End Get
		Set(ByVal Value As Long)	
				MyBase.SetLong(ColumnNames.TournamentID, Value)
		End Set
	End Property
	
	''' <summary>
	''' String columns follow the same pattern through GetString and SetString.
	''' </summary>
	Public Overridable Property CompletedDate As String
		Get
			Return MyBase.GetString(ColumnNames.CompletedDate)
		End Get
		Set(ByVal Value As String)	
				MyBase.SetString(ColumnNames.CompletedDate, Value)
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
	
	Public Overridable Property ID As Long
		Get
			Return MyBase.GetLong(ColumnNames.ID)
		End Get
		Set(ByVal Value As Long)	
				MyBase.SetLong(ColumnNames.ID, Value)
		End Set
	End Property
	
	Public Overridable Property Points As Long
		Get
			Return MyBase.GetLong(ColumnNames.Points)
		End Get
		Set(ByVal Value As Long)	
				MyBase.SetLong(ColumnNames.Points, Value)
		End Set
	End Property
	
	Public Overridable Property Round As String
		Get
			Return MyBase.GetString(ColumnNames.Round)
		End Get
		Set(ByVal Value As String)	
				MyBase.SetString(ColumnNames.Round, Value)
		End Set
	End Property
	
	Public Overridable Property HostCountry As String
		Get
			Return MyBase.GetString(ColumnNames.HostCountry)
		End Get
		Set(ByVal Value As String)	
				MyBase.SetString(ColumnNames.HostCountry, Value)
		End Set
	End Property
	
	Public Overridable Property HostCity As String
		Get
			Return MyBase.GetString(ColumnNames.HostCity)
		End Get
		Set(ByVal Value As String)	
				MyBase.SetString(ColumnNames.HostCity, Value)
		End Set
	End Property
	
	Public Overridable Property StartDate As String
		Get
			Return MyBase.GetString(ColumnNames.StartDate)
		End Get
		Set(ByVal Value As String)	
				MyBase.SetString(ColumnNames.StartDate, Value)
		End Set
	End Property
	
	Public Overridable Property TournamentName As String
		Get
			Return MyBase.GetString(ColumnNames.TournamentName)
		End Get
		Set(ByVal Value As String)	
				MyBase.SetString(ColumnNames.TournamentName, Value)
		End Set
	End Property
	
	Public Overridable Property Name As String
		Get
			Return MyBase.GetString(ColumnNames.Name)
		End Get
		Set(ByVal Value As String)	
				MyBase.SetString(ColumnNames.Name, Value)
		End Set
	End Property
	
	Public Overridable Property PermanentHost As Long
		Get
			Return MyBase.GetLong(ColumnNames.PermanentHost)
		End Get
		Set(ByVal Value As Long)	
				MyBase.SetLong(ColumnNames.PermanentHost, Value)
		End Set
	End Property
	
	
	''' <summary>
	''' Pattern shared by the s_ properties: the getter returns String.Empty for a null column and
	''' the column's text form otherwise. The setter turns an empty string into a null column and
	''' any other text into a typed value.
	''' </summary>
	Public Overridable Property s_WonID As String
		Get
			' The null check comes first, so the base GetLongAsString is never called on a null
			' column.
			Return If(MyBase.IsColumnNull(ColumnNames.WonID), String.Empty, MyBase.GetLongAsString(ColumnNames.WonID))
		End Get
		Set(ByVal Value As String)
			' In VB, comparing strings with = treats Nothing as equal to String.Empty, so
			' assigning either one stores a database null. Example: s_WonID = "" makes the column
			' null, and s_WonID then reads back as "".
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.WonID)
			Else
				' The value returned by SetLongAsString is written again through the Overridable
				' WonID property. The typed setter therefore runs on every non-empty assignment.
				Me.WonID = MyBase.SetLongAsString(ColumnNames.WonID, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_TournamentID As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.TournamentID), String.Empty, MyBase.GetLongAsString(ColumnNames.TournamentID))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.TournamentID)
			Else
				Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' Text columns use GetStringAsString and SetStringAsString. The same null rule applies, so an
	''' empty string can never be stored in CompletedDate through s_CompletedDate, only a null.
	''' </summary>
	Public Overridable Property s_CompletedDate As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.CompletedDate), String.Empty, MyBase.GetStringAsString(ColumnNames.CompletedDate))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.CompletedDate)
			Else
				' An assigned string passes through SetStringAsString and then the Overridable
				' CompletedDate setter, just as the Long-backed s_ setters pass through their
				' typed properties.
				Me.CompletedDate = MyBase.SetStringAsString(ColumnNames.CompletedDate, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_Events As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.Events), String.Empty, MyBase.GetStringAsString(ColumnNames.Events))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.Events)
			Else
				Me.Events = MyBase.SetStringAsString(ColumnNames.Events, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_ID As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.ID), String.Empty, MyBase.GetLongAsString(ColumnNames.ID))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.ID)
			Else
				Me.ID = MyBase.SetLongAsString(ColumnNames.ID, Value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' Example: s_Points = "" nulls Points, and s_Points then returns "". Any other text goes
	''' through SetLongAsString, and the resulting Long is stored through the Points property.
	''' </summary>
	Public Overridable Property s_Points As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.Points), String.Empty, MyBase.GetLongAsString(ColumnNames.Points))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.Points)
			Else
				Me.Points = MyBase.SetLongAsString(ColumnNames.Points, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_Round As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.Round), String.Empty, MyBase.GetStringAsString(ColumnNames.Round))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.Round)
			Else
				Me.Round = MyBase.SetStringAsString(ColumnNames.Round, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_HostCountry As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.HostCountry), String.Empty, MyBase.GetStringAsString(ColumnNames.HostCountry))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.HostCountry)
			Else
				Me.HostCountry = MyBase.SetStringAsString(ColumnNames.HostCountry, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_HostCity As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.HostCity), String.Empty, MyBase.GetStringAsString(ColumnNames.HostCity))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.HostCity)
			Else
				Me.HostCity = MyBase.SetStringAsString(ColumnNames.HostCity, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_StartDate As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.StartDate), String.Empty, MyBase.GetStringAsString(ColumnNames.StartDate))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.StartDate)
			Else
				Me.StartDate = MyBase.SetStringAsString(ColumnNames.StartDate, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_TournamentName As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.TournamentName), String.Empty, MyBase.GetStringAsString(ColumnNames.TournamentName))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.TournamentName)
			Else
				Me.TournamentName = MyBase.SetStringAsString(ColumnNames.TournamentName, Value)
			End If
		End Set
	End Property
	
	Public Overridable Property s_Name As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.Name), String.Empty, MyBase.GetStringAsString(ColumnNames.Name))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.Name)
			Else
				Me.Name = MyBase.SetStringAsString(ColumnNames.Name, Value)
			End If
		End Set
	End Property
	
	''' <summary>
	''' PermanentHost is a Long column, so this property uses the Long conversions, like s_WonID and
	''' s_Points.
	''' </summary>
	Public Overridable Property s_PermanentHost As String
		Get
			Return If(MyBase.IsColumnNull(ColumnNames.PermanentHost), String.Empty, MyBase.GetLongAsString(ColumnNames.PermanentHost))
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				MyBase.SetColumnNull(ColumnNames.PermanentHost)
			Else
				Me.PermanentHost = MyBase.SetLongAsString(ColumnNames.PermanentHost, Value)
			End If
		End Set
	End Property
	
	
	''' <summary>
	''' Database column names used as keys by every accessor and parameter in this class. Each
	''' constant here has a PropertyNames constant with the same text, so the two mappings below
	''' return their input unchanged for any known name.
	''' </summary>
	Public Class ColumnNames
	
		Public Const WonID As String = "WonID"
		Public Const TournamentID As String = "TournamentID"
		Public Const CompletedDate As String = "CompletedDate"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const Points As String = "Points"
		Public Const Round As String = "Round"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"
		Public Const TournamentName As String = "TournamentName"
		Public Const Name As String = "Name"
		Public Const PermanentHost As String = "PermanentHost"

		''' <summary>
		''' Maps a column name to its property name. The shared table is filled on the first call
		''' and reused by every later call, for all instances.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String
		
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(WonID) = V_PointsWon.PropertyNames.WonID
				ht(TournamentID) = V_PointsWon.PropertyNames.TournamentID
				ht(CompletedDate) = V_PointsWon.PropertyNames.CompletedDate
				ht(Events) = V_PointsWon.PropertyNames.Events
				ht(ID) = V_PointsWon.PropertyNames.ID
				ht(Points) = V_PointsWon.PropertyNames.Points
				ht(Round) = V_PointsWon.PropertyNames.Round
				ht(HostCountry) = V_PointsWon.PropertyNames.HostCountry
				ht(HostCity) = V_PointsWon.PropertyNames.HostCity
				ht(StartDate) = V_PointsWon.PropertyNames.StartDate
				ht(TournamentName) = V_PointsWon.PropertyNames.TournamentName
				ht(Name) = V_PointsWon.PropertyNames.Name
				ht(PermanentHost) = V_PointsWon.PropertyNames.PermanentHost

			End If
			
			' A name that is not in the table gives Nothing, and CType of Nothing to String stays
			' Nothing. Hashtable compares keys with the default, case-sensitive comparer, so
			' "wonid" also gives Nothing.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared across the whole process. It stays Nothing until the first call to ToPropertyName
		''' fills it.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
	End Class
	
	
	''' <summary>
	''' Property names of the typed accessors. Lookups by property name and lookups by column name
	''' go through this class and ColumnNames.
	''' </summary>
	Public Class PropertyNames
	
		Public Const WonID As String = "WonID"
		Public Const TournamentID As String = "TournamentID"
		Public Const CompletedDate As String = "CompletedDate"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const Points As String = "Points"
		Public Const Round As String = "Round"
		Public Const HostCountry As String = "HostCountry"
		Public Const HostCity As String = "HostCity"
		Public Const StartDate As String = "StartDate"
		Public Const TournamentName As String = "TournamentName"
		Public Const Name As String = "Name"
		Public Const PermanentHost As String = "PermanentHost"

		''' <summary>
		''' Inverse of ColumnNames.ToPropertyName, with its own lazily filled shared table. An
		''' unknown or differently cased name returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String
		
			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(WonID) = V_PointsWon.ColumnNames.WonID
				ht(TournamentID) = V_PointsWon.ColumnNames.TournamentID
				ht(CompletedDate) = V_PointsWon.ColumnNames.CompletedDate
				ht(Events) = V_PointsWon.ColumnNames.Events
				ht(ID) = V_PointsWon.ColumnNames.ID
				ht(Points) = V_PointsWon.ColumnNames.Points
				ht(Round) = V_PointsWon.ColumnNames.Round
				ht(HostCountry) = V_PointsWon.ColumnNames.HostCountry
				ht(HostCity) = V_PointsWon.ColumnNames.HostCity
				ht(StartDate) = V_PointsWon.ColumnNames.StartDate
				ht(TournamentName) = V_PointsWon.ColumnNames.TournamentName
				ht(Name) = V_PointsWon.ColumnNames.Name
				ht(PermanentHost) = V_PointsWon.ColumnNames.PermanentHost

			End If
			
			' Because every key and value here have the same text, a known name comes back
			' unchanged. For example, ToColumnName("Points") returns "Points".
			Return CType(ht(propertyName), String)
			
		End Function
		
		Shared Private ht As Hashtable = Nothing		
	End Class

	''' <summary>
	''' Names of the s_ string properties, each one the matching property name with the prefix s_.
	''' They match the s_ members defined above, for code that refers to those members by name.
	''' </summary>
	Public Class StringPropertyNames
	
		Public Const WonID As String = "s_WonID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const CompletedDate As String = "s_CompletedDate"
		Public Const Events As String = "s_Events"
		Public Const ID As String = "s_ID"
		Public Const Points As String = "s_Points"
		Public Const Round As String = "s_Round"
		Public Const HostCountry As String = "s_HostCountry"
		Public Const HostCity As String = "s_HostCity"
		Public Const StartDate As String = "s_StartDate"
		Public Const TournamentName As String = "s_TournamentName"
		Public Const Name As String = "s_Name"
		Public Const PermanentHost As String = "s_PermanentHost"

	End Class	
End Class
