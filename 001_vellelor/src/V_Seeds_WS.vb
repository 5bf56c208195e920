' Maps rows of the SQLite source V_Seeds_WS onto typed properties for ten columns of seed,
' tournament, player and country data, on top of the dOOdads SQLiteEntity base. Filters are built
' through the Where and Aggregate objects: reading one of their column properties creates a
' parameter, registers it with the entity's Query, and returns it so the caller can set its value
' before LoadAll or another Query load runs. Typed properties read and write through the base
' Get/Set helpers keyed by the ColumnNames constants, while the s_ properties convert to and from
' strings and treat the empty string as null. FlushData drops the cached clause objects so later
' filters start from fresh ones. All three command builders return Nothing, so no insert, update
' or delete command comes from this class.
#Region "Imports statements"

Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite

#End Region

''' <summary>
''' Everything else, including row storage, the Query object and the Get/Set helpers, comes from
''' SQLiteEntity; this class adds only the column metadata and the accessors built on it.
''' </summary>
Public Class V_Seeds_WS
	Inherits SQLiteEntity

		''' <summary>
		''' QuerySource and MappingName are both set to the same name, so queries and column mapping
		''' both refer to V_Seeds_WS.
		''' </summary>
		Public Sub New()
			Me.QuerySource = "V_Seeds_WS"
			Me.MappingName = "V_Seeds_WS"
		End Sub

		''' <summary>
		''' Adds nothing beyond the base call, but because it is declared Overrides it can be
		''' overridden again in a subclass.
		''' </summary>
		Public Overrides Sub AddNew()
			MyBase.AddNew()
		End Sub

		''' <summary>
		''' Clearing both clause fields before the base flush means the next read of Where or
		''' Aggregate builds a new clause object, so parameter references cached in the old clause
		''' are no longer handed out.
		''' </summary>
		Public Overrides Sub FlushData()
			Me._whereClause = Nothing
			Me._aggregateClause = Nothing
			MyBase.FlushData()
		End Sub

		''' <summary>
		''' The "AND" string is the conjunction passed to Query.Load, and the Boolean it returns is
		''' passed straight back. Where parameters registered earlier live on that same Query
		''' object; call Where.WhereClauseReset first if none of them should be in effect.
		''' </summary>
		Public Function LoadAll() As Boolean
			Return Me.Query.Load("AND")
		End Function

#Region "Where Clause"
    ''' <summary>
    ''' Gives one lazily cached WhereParameter per column; the first read of a column property
    ''' registers that parameter on the owning entity's Query, and later reads return the same
    ''' object.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
		''' <summary>
		''' Unlike the cached properties of WhereClause, every read here creates a brand-new
		''' WhereParameter and adds it to the Query. Reading TearOff.SeedNo twice therefore
		''' registers two separate SeedNo conditions, for example a lower and an upper bound on the
		''' same column.
		''' </summary>
		Public class TearOffWhereParameter

			''' <summary>
			''' The clause reference is kept so each property can reach _clause._entity.Query; the
			''' nested class can read that Private field of its enclosing class.
			''' </summary>
			Public Sub New(ByVal clause as WhereClause)
				Me._clause = clause
			End Sub	
		
	
			Public ReadOnly Property SeedID() As WhereParameter
				Get
					' Pairs the column name with a fresh Int64 SQLiteParameter from Parameters.
					' The object returned is the same instance just added to Query, so setting its
					' value afterwards changes the registered condition.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.SeedID, Parameters.SeedID)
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
					' Events, PlayerName, CountryName and CountryCode get String-typed parameters
					' from Parameters; the other six columns get Int64.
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

			Public ReadOnly Property PlayerID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode, Parameters.CountryCode)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' Back-reference to the owning clause, set once in the constructor.
			''' </summary>
			Private _clause as WhereClause
		End Class

		''' <summary>
		''' Created on first read and then reused for the life of this WhereClause. Every cached
		''' column property below obtains its parameter through it.
		''' </summary>
		Public ReadOnly Property TearOff() As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffWhereParameter
#End Region 	

		''' <summary>
		''' On the first read this calls TearOff.SeedID, which registers one parameter. Later reads
		''' return the cached object without adding another, so assigning Where.SeedID.Value twice
		''' changes a single condition instead of creating two.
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

		Public ReadOnly Property PlayerID() As WhereParameter 
			Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
				Return _PlayerID_W
			End Get
		End Property
	
		Public ReadOnly Property PlayerName() As WhereParameter 
			Get
                If _PlayerName_W Is Nothing Then
                    _PlayerName_W = TearOff.PlayerName
                End If
				Return _PlayerName_W
			End Get
		End Property

		Public ReadOnly Property CountryID() As WhereParameter 
			Get
                If _CountryID_W Is Nothing Then
                    _CountryID_W = TearOff.CountryID
                End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property CountryName() As WhereParameter 
			Get
                If _CountryName_W Is Nothing Then
                    _CountryName_W = TearOff.CountryName
                End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As WhereParameter 
			Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
				Return _CountryCode_W
			End Get
		End Property

		''' <summary>
		''' Nothing means this clause has not yet registered a parameter for the column; a
		''' non-Nothing value is the instance that is also on the Query.
		''' </summary>
		Private _SeedID_W As WhereParameter = Nothing
		Private _TournamentID_W As WhereParameter = Nothing
		Private _Events_W As WhereParameter = Nothing
		Private _ID_W As WhereParameter = Nothing
		Private _SeedNo_W As WhereParameter = Nothing
		Private _PlayerID_W As WhereParameter = Nothing
		Private _PlayerName_W As WhereParameter = Nothing
		Private _CountryID_W As WhereParameter = Nothing
		Private _CountryName_W As WhereParameter = Nothing
		Private _CountryCode_W As WhereParameter = Nothing
		
		''' <summary>
		''' Both steps are needed. Clearing only the fields would leave the old parameters on Query.
		''' Flushing only Query would leave cached references that the properties would keep
		''' returning without re-registering them, so values set on them would never reach a query.
		''' Parameters added directly through TearOff are not tracked in these fields and are
		''' removed only by the flush.
		''' </summary>
		Public Sub WhereClauseReset()

		_SeedID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_SeedNo_W = Nothing
		_PlayerID_W = Nothing
		_PlayerName_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
			Me._entity.Query.FlushWhereParameters()
		
		End Sub
	
		''' <summary>
		''' Typed as BusinessEntity rather than V_Seeds_WS; only its Query member is used here.
		''' </summary>
		Private _entity As BusinessEntity
		
		''' <summary>
		''' The Where property of the entity passes Me, so each entity has its own clause and its
		''' own set of cached parameters.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
	End Class	

    ''' <summary>
    ''' Mirrors WhereClause for aggregates. Each property builds an AggregateParameter and registers
    ''' it through AddAggregateParameter on the entity's Query.
    ''' </summary>
    Public class AggregateClause

		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Each read creates and registers another AggregateParameter. Reading TearOff.SeedNo twice
		''' adds two aggregates over SeedNo, which lets the same column be aggregated in two
		''' different ways in one query.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause as AggregateClause)
				Me._clause = clause
			End Sub
		
	
		Public ReadOnly Property SeedID() As AggregateParameter
			Get
				' The local is named where even though it holds an AggregateParameter. It is added
				' to Query before being returned, so settings made on the returned object affect
				' the registered aggregate.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.SeedID, Parameters.SeedID)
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

		Public ReadOnly Property PlayerID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID, Parameters.PlayerID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName, Parameters.PlayerName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID, Parameters.CountryID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode, Parameters.CountryCode)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Back-reference giving the tear-off access to the enclosing clause's _entity.
			''' </summary>
			Private _clause as AggregateClause
		End Class

		''' <summary>
		''' Created on first read and reused for this AggregateClause only; the WhereClause tear-off
		''' is a separate object.
		''' </summary>
		Public ReadOnly Property TearOff() As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		Private _tearOff As TearOffAggregateParameter
#End Region	

		''' <summary>
		''' Same caching rule as in WhereClause. The first read registers one aggregate for SeedID,
		''' and later reads return that instance rather than adding more.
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

		Public ReadOnly Property PlayerID() As AggregateParameter 
			Get
                If _PlayerID_W Is Nothing Then
                    _PlayerID_W = TearOff.PlayerID
                End If
				Return _PlayerID_W
			End Get
		End Property

		Public ReadOnly Property PlayerName() As AggregateParameter 
			Get
                If _PlayerName_W Is Nothing Then
                    _PlayerName_W = TearOff.PlayerName
                End If
				Return _PlayerName_W
			End Get
		End Property

		Public ReadOnly Property CountryID() As AggregateParameter 
			Get
                If _CountryID_W Is Nothing Then
                    _CountryID_W = TearOff.CountryID
                End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property CountryName() As AggregateParameter 
			Get
                If _CountryName_W Is Nothing Then
                    _CountryName_W = TearOff.CountryName
                End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As AggregateParameter 
			Get
                If _CountryCode_W Is Nothing Then
                    _CountryCode_W = TearOff.CountryCode
                End If
				Return _CountryCode_W
			End Get
		End Property

		''' <summary>
		''' Each field holds the aggregate registered for its column through the cached properties,
		''' or Nothing if none has been registered yet.
		''' </summary>
		Private _SeedID_W As AggregateParameter = Nothing
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _Events_W As AggregateParameter = Nothing
		Private _ID_W As AggregateParameter = Nothing
		Private _SeedNo_W As AggregateParameter = Nothing
		Private _PlayerID_W As AggregateParameter = Nothing
		Private _PlayerName_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _CountryCode_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached references and the aggregate list on Query together, for the same
		''' reason as WhereClauseReset. If only one side were cleared, the properties would return
		''' parameters that Query no longer uses.
		''' </summary>
		Public Sub AggregateClauseReset()

		_SeedID_W = Nothing
		_TournamentID_W = Nothing
		_Events_W = Nothing
		_ID_W = Nothing
		_SeedNo_W = Nothing
		_PlayerID_W = Nothing
		_PlayerName_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
			Me._entity.Query.FlushAggregateParameters()
		
		End Sub
	
		''' <summary>
		''' Only the Query of this entity is touched; the entity is supplied by the Aggregate
		''' property.
		''' </summary>
		Private _entity As BusinessEntity
		
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
	End Class	

#End Region	

#Region "Parameters"
	''' <summary>
	''' Each Shared property returns a new SQLiteParameter named after its column. Because a new
	''' instance is made on every read, no two WhereParameter or AggregateParameter objects share
	''' one parameter. The DbType matches the typed property: Int64 for Long columns and String for
	''' text columns.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property SeedID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.SeedID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.TournamentID, DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' Events is a text column, so its parameter uses DbType.String, matching the String-typed
		''' Events property.
		''' </summary>
		Public Shared ReadOnly Property Events As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.Events, DbType.[String])
			End Get
		End Property

		Public Shared ReadOnly Property ID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.ID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property SeedNo As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.SeedNo, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerName, DbType.[String])
			End Get
		End Property

		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryName, DbType.[String])
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.CountryCode, DbType.[String])
			End Get
		End Property

	End Class
#End Region	

#Region "ColumnNames"
	
	''' <summary>
	''' These constants are the keys passed to the base Get/Set helpers and the names given to the
	''' SQLiteParameters. Renaming one changes which column every accessor for it reads.
	''' </summary>
	Public class ColumnNames
	
		Public Const SeedID As String = "SeedID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const SeedNo As String = "SeedNo"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerName As String = "PlayerName"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"

		''' <summary>
		''' Builds its lookup table on the first call and reuses it afterwards. A name that is not
		''' one of the ten keys finds no entry, so the function returns Nothing. The match is on the
		''' exact string, so "seedno" finds no entry while "SeedNo" returns "SeedNo".
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then
				
				ht = new Hashtable
				
				ht(SeedID) = V_Seeds_WS.PropertyNames.SeedID
				ht(TournamentID) = V_Seeds_WS.PropertyNames.TournamentID
				ht(Events) = V_Seeds_WS.PropertyNames.Events
				ht(ID) = V_Seeds_WS.PropertyNames.ID
				ht(SeedNo) = V_Seeds_WS.PropertyNames.SeedNo
				ht(PlayerID) = V_Seeds_WS.PropertyNames.PlayerID
				ht(PlayerName) = V_Seeds_WS.PropertyNames.PlayerName
				ht(CountryID) = V_Seeds_WS.PropertyNames.CountryID
				ht(CountryName) = V_Seeds_WS.PropertyNames.CountryName
				ht(CountryCode) = V_Seeds_WS.PropertyNames.CountryCode

			End If
			
			' The Hashtable indexer returns Nothing for a missing key, and CType of Nothing to
			' String stays Nothing, so no exception is raised here.
			Return CType(ht(columnName), String)
			
		End Function
		
		''' <summary>
		''' Shared across all instances; it stays Nothing until the first ToPropertyName call fills
		''' it.
		''' </summary>
		Shared Private ht As Hashtable = Nothing		
		
	End Class	
#End Region	
	
#Region "PropertyNames"
	
	''' <summary>
	''' The property names currently equal the column names string for string. The two classes are
	''' kept separate, so code that converts between them keeps working if one side changes.
	''' </summary>
	Public class PropertyNames
	
		Public Const SeedID As String = "SeedID"
		Public Const TournamentID As String = "TournamentID"
		Public Const Events As String = "Events"
		Public Const ID As String = "ID"
		Public Const SeedNo As String = "SeedNo"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerName As String = "PlayerName"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"

		''' <summary>
		''' Reverse of ColumnNames.ToPropertyName, with the same lazy fill on first call and the
		''' same Nothing result for an unknown name.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
				
				ht = new Hashtable
				
				ht(SeedID) = V_Seeds_WS.ColumnNames.SeedID
				ht(TournamentID) = V_Seeds_WS.ColumnNames.TournamentID
				ht(Events) = V_Seeds_WS.ColumnNames.Events
				ht(ID) = V_Seeds_WS.ColumnNames.ID
				ht(SeedNo) = V_Seeds_WS.ColumnNames.SeedNo
				ht(PlayerID) = V_Seeds_WS.ColumnNames.PlayerID
				ht(PlayerName) = V_Seeds_WS.ColumnNames.PlayerName
				ht(CountryID) = V_Seeds_WS.ColumnNames.CountryID
				ht(CountryName) = V_Seeds_WS.ColumnNames.CountryName
				ht(CountryCode) = V_Seeds_WS.ColumnNames.CountryCode

			End If
			
			Return CType(ht(propertyName), String)
			
		End Function
		
		''' <summary>
		''' This table is separate from the one in ColumnNames, so each direction of the mapping is
		''' built independently on its own first use.
		''' </summary>
		Shared Private ht as Hashtable = Nothing
	
	End Class	
#End Region		

#Region "StringPropertyNames"
	
	''' <summary>
	''' Names of the s_ string properties, each formed by adding the "s_" prefix to a property name;
	''' no lookup function is provided for them.
	''' </summary>
	Public class StringPropertyNames
	
		Public Const SeedID As String = "s_SeedID"
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Events As String = "s_Events"
		Public Const ID As String = "s_ID"
		Public Const SeedNo As String = "s_SeedNo"
		Public Const PlayerID As String = "s_PlayerID"
		Public Const PlayerName As String = "s_PlayerName"
		Public Const CountryID As String = "s_CountryID"
		Public Const CountryName As String = "s_CountryName"
		Public Const CountryCode As String = "s_CountryCode"

	End Class	
#End Region		
	
#Region "Properties" 
		''' <summary>
		''' Reads and writes go through GetLong and SetLong with the column name as key. For access
		''' that checks for null first, s_SeedID tests IsColumnNull before converting.
		''' </summary>
		Public Overridable Property SeedID As Long
			Get
				Return MyBase.GetLong(ColumnNames.SeedID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.SeedID, Value)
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
		''' Text column, so it uses GetString and SetString instead of the Long helpers.
		''' </summary>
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

		Public Overridable Property SeedNo As Long
			Get
				Return MyBase.GetLong(ColumnNames.SeedNo)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.SeedNo, Value)
			End Set
		End Property

		Public Overridable Property PlayerID As Long
			Get
				Return MyBase.GetLong(ColumnNames.PlayerID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.PlayerID, Value)
			End Set
		End Property

		Public Overridable Property PlayerName As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.PlayerName, Value)
			End Set
		End Property

		Public Overridable Property CountryID As Long
			Get
				Return MyBase.GetLong(ColumnNames.CountryID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.CountryID, Value)
			End Set
		End Property

		Public Overridable Property CountryName As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryName, Value)
			End Set
		End Property

		Public Overridable Property CountryCode As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode)
			End Get
			Set(ByVal Value As String)
				MyBase.SetString(ColumnNames.CountryCode, Value)
			End Set
		End Property


#End Region  

#Region "String Properties" 

		''' <summary>
		''' The getter returns String.Empty for a null column and otherwise the base's string form
		''' of the Long. So a null SeedID and an empty string cannot be told apart through this
		''' property.
		''' </summary>
		Public Overridable Property s_SeedID() As String
			Get
				If Me.IsColumnNull(ColumnNames.SeedID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.SeedID)
				End If
			End Get
			Set(ByVal value As String)
				' In Visual Basic the = operator treats a Nothing string as equal to String.Empty,
				' so assigning Nothing also sets the column to null.
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.SeedID)
				Else
					' The base converts the text, and the result goes through the SeedID property
					' instead of straight into the row, so an override of SeedID in a subclass
					' also sees the change. For example, "7" is converted and then stored by
					' SeedID's setter through SetLong.
					Me.SeedID = MyBase.SetLongAsString(ColumnNames.SeedID, value)
				End If
			End Set
		End Property

		Public Overridable Property s_TournamentID() As String
			Get
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.TournamentID)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, value)
				End If
			End Set
		End Property

		''' <summary>
		''' Same null-as-empty rule as s_SeedID, but using the string helpers because Events holds
		''' text.
		''' </summary>
		Public Overridable Property s_Events() As String
			Get
				If Me.IsColumnNull(ColumnNames.Events) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.Events)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Events)
				Else
					' The value returned by SetStringAsString is written through the Events
					' property, so any override of Events also runs.
					Me.Events = MyBase.SetStringAsString(ColumnNames.Events, value)
				End If
			End Set
		End Property

		Public Overridable Property s_ID() As String
			Get
				If Me.IsColumnNull(ColumnNames.ID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.ID)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.ID)
				Else
					Me.ID = MyBase.SetLongAsString(ColumnNames.ID, value)
				End If
			End Set
		End Property

		Public Overridable Property s_SeedNo() As String
			Get
				If Me.IsColumnNull(ColumnNames.SeedNo) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.SeedNo)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.SeedNo)
				Else
					Me.SeedNo = MyBase.SetLongAsString(ColumnNames.SeedNo, value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.PlayerID)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID)
				Else
					Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, value)
				End If
			End Set
		End Property

		''' <summary>
		''' Same pattern as s_Events. An empty string can never be stored in PlayerName through this
		''' property, because it becomes null.
		''' </summary>
		Public Overridable Property s_PlayerName() As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName)
				Else
					Me.PlayerName = MyBase.SetStringAsString(ColumnNames.PlayerName, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.CountryID)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID)
				Else
					Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryName)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName)
				Else
					Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, value)
				End If
			End Set
		End Property

		''' <summary>
		''' CountryCode follows the same string pattern, so an empty code is stored as null.
		''' </summary>
		Public Overridable Property s_CountryCode() As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryCode)
				End If
			End Get
			Set(ByVal value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode)
				Else
					Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, value)
				End If
			End Set
		End Property


#End Region  	

#Region "Where & Aggregate Clause"
	
        ''' <summary>
        ''' Created on first access and then kept until FlushData sets the field back to Nothing;
        ''' filters set through it therefore last across loads until then.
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
        ''' Same lazy lifetime as Where; FlushData clears it as well.
        ''' </summary>
        Public ReadOnly Property Aggregate() As AggregateClause
	        Get
		        If _aggregateClause Is Nothing Then
			        _aggregateClause = New AggregateClause(Me)
		        End If
		        Return _aggregateClause
	        End Get
        End Property	
	
        ''' <summary>
        ''' Both fields are reset to Nothing in FlushData, which is what forces new clause objects
        ''' after a flush.
        ''' </summary>
        Private _whereClause As WhereClause = Nothing
        Private _aggregateClause As AggregateClause = Nothing	

#End Region	

		''' <summary>
		''' This and the two command builders below each return Nothing, so this class supplies no
		''' insert, update or delete command to the base class.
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

End Class
