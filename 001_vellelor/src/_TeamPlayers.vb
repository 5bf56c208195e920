' Maps a SQLite table named TeamPlayers onto a dOOdads SQLiteEntity, exposing five Int64 columns
' both as Long properties and as string properties in which an empty string stands for a database
' null. Queries are built through the lazily created Where and Aggregate clause objects: reading a
' column property on either clause builds a parameter, registers it on the entity's Query and
' caches it, while the TearOff objects add a fresh parameter on every read. ColumnNames and
' PropertyNames translate between column and property names through lazily filled shared
' hashtables. Save always throws because the table has no primary key, so rows are read with
' LoadAll and cannot be written through this class.
#Region "Namespaces"
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Collections

Imports MyGeneration.dOOdads
Imports Finisar.SQLite
#End Region

''' <summary>
''' Declared MustInherit, so callers work through a concrete subclass; the constructor below binds
''' every instance to the TeamPlayers table for both querying and mapping.
''' </summary>
Public MustInherit Class _TeamPlayers
	Inherits SQLiteEntity

#Region "Where Clause"
    Public Partial Class WhereClause

		''' <summary>
		''' Keeps the owning entity so the tear-off properties can reach its Query and register
		''' conditions on it.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub

#Region "TearOff's"
		''' <summary>
		''' Each property read here builds a new equality WhereParameter, adds it to the entity's
		''' Query and returns it, so reading the same property twice adds two separate conditions on
		''' that column.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					' Parameters.TournamentID returns a new SQLiteParameter on each call, so no
					' two conditions share one parameter object.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayinSingle() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayinSingle, Parameters.PlayinSingle, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayInDouble() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayInDouble, Parameters.PlayInDouble, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

	
			''' <summary>
			''' Back-reference to the owning clause; through it the tear-off reaches the entity
			''' whose Query collects the conditions.
			''' </summary>
			Private _clause as WhereClause
		End Class
		
		''' <summary>
		''' Created once per WhereClause and then reused; only the parameters it hands out are new
		''' on each read.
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
		''' Holds the lazily created tear-off; it stays Nothing until TearOff is first read.
		''' </summary>
		Private _tearOff As TearOffWhereParameter
#End Region	

		''' <summary>
		''' Cached form: the first read registers one condition through TearOff and later reads
		''' return that same object, so reading Where.TournamentID twice adds only one condition to
		''' the query.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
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

		Public ReadOnly Property PlayerID() As WhereParameter 
			Get
				If _PlayerID_W Is Nothing Then
					_PlayerID_W = TearOff.PlayerID
				End If
				Return _PlayerID_W
			End Get
		End Property

		Public ReadOnly Property PlayinSingle() As WhereParameter 
			Get
				If _PlayinSingle_W Is Nothing Then
					_PlayinSingle_W = TearOff.PlayinSingle
				End If
				Return _PlayinSingle_W
			End Get
		End Property

		Public ReadOnly Property PlayInDouble() As WhereParameter 
			Get
				If _PlayInDouble_W Is Nothing Then
					_PlayInDouble_W = TearOff.PlayInDouble
				End If
				Return _PlayInDouble_W
			End Get
		End Property

		''' <summary>
		''' One cache slot per column; Nothing means no condition has yet been registered for that
		''' column through the cached properties.
		''' </summary>
		Private _TournamentID_W As WhereParameter = Nothing
		Private _CountryID_W As WhereParameter = Nothing
		Private _PlayerID_W As WhereParameter = Nothing
		Private _PlayinSingle_W As WhereParameter = Nothing
		Private _PlayInDouble_W As WhereParameter = Nothing

		''' <summary>
		''' Both halves are needed: clearing only the caches would leave the old conditions in the
		''' query, and flushing only the query would leave cached parameters that later reads return
		''' without adding them to the query again.
		''' </summary>
		Public Sub WhereClauseReset()

		_TournamentID_W = Nothing
		_CountryID_W = Nothing
		_PlayerID_W = Nothing
		_PlayinSingle_W = Nothing
		_PlayInDouble_W = Nothing
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		''' <summary>
		''' Entity whose Query receives every condition built through this clause.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	


#End Region	

#Region "Aggregate Clause"
    Public Partial class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Built once per AggregateClause and reused, matching the where-side tear-off.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Mirrors the where-side tear-off but builds AggregateParameter objects with no comparison
		''' operand; each read adds a new aggregate to the query.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
		Public ReadOnly Property TournamentID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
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

		Public ReadOnly Property PlayerID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID, Parameters.PlayerID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayinSingle() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayinSingle, Parameters.PlayinSingle)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayInDouble() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayInDouble, Parameters.PlayInDouble)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			Private _clause as AggregateClause
		End Class
		#End Region	

		''' <summary>
		''' First read registers one aggregate through TearOff and caches it; later reads return the
		''' cached object without adding another aggregate.
		''' </summary>
		Public ReadOnly Property TournamentID() As AggregateParameter 
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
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

		Public ReadOnly Property PlayerID() As AggregateParameter 
			Get
				If _PlayerID_W Is Nothing Then
					_PlayerID_W = TearOff.PlayerID
				End If
				Return _PlayerID_W
			End Get
		End Property

		Public ReadOnly Property PlayinSingle() As AggregateParameter 
			Get
				If _PlayinSingle_W Is Nothing Then
					_PlayinSingle_W = TearOff.PlayinSingle
				End If
				Return _PlayinSingle_W
			End Get
		End Property

		Public ReadOnly Property PlayInDouble() As AggregateParameter 
			Get
				If _PlayInDouble_W Is Nothing Then
					_PlayInDouble_W = TearOff.PlayInDouble
				End If
				Return _PlayInDouble_W
			End Get
		End Property

		''' <summary>
		''' Cache slots for the aggregate properties; Nothing means the column has not yet been
		''' added through the cached path.
		''' </summary>
		Private _TournamentID_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _PlayerID_W As AggregateParameter = Nothing
		Private _PlayinSingle_W As AggregateParameter = Nothing
		Private _PlayInDouble_W As AggregateParameter = Nothing

		''' <summary>
		''' Clears the cached aggregates and flushes them from the query together, for the same
		''' reason as WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		_TournamentID_W = Nothing
		_CountryID_W = Nothing
		_PlayerID_W = Nothing
		_PlayinSingle_W = Nothing
		_PlayInDouble_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

#End Region	

#Region "Where Clause Property"
		''' <summary>
		''' Built on first access and kept until FlushData sets the field back to Nothing, after
		''' which the next access builds a fresh clause with empty caches.
		''' </summary>
		Public ReadOnly Property Where As WhereClause
			Get
				If _whereClause Is Nothing Then
					_whereClause = New WhereClause(Me)
				End If
	
				Return Me._whereClause
			End Get
		End Property	

        ''' <summary>
        ''' Lazily created where clause; FlushData resets it to Nothing.
        ''' </summary>
        Private _whereClause As WhereClause = Nothing
#End Region

#Region "Aggregate Clause Property"
		''' <summary>
		''' Built and reset the same way as Where.
		''' </summary>
		Public ReadOnly Property Aggregate As AggregateClause
			Get
				If _aggregateClause Is Nothing Then
					_aggregateClause = New AggregateClause(Me)
				End If
	
				Return Me._aggregateClause
			End Get
		End Property	

		Private _aggregateClause As AggregateClause = Nothing
#End Region	

	''' <summary>
	''' Adds nothing to the base behaviour; it only delegates.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
					
	End Sub

	''' <summary>
	''' Drops both clause objects before the base flush, so any cached parameters they held are
	''' discarded and the next Where or Aggregate access starts from new objects.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub
		
	''' <summary>
	''' QuerySource names the table queried; MappingName names the table the entity maps to.
	''' </summary>
	Public Sub New() 
		Me.QuerySource = "TeamPlayers"
		Me.MappingName = "TeamPlayers"
	End Sub

	#Region "Parameters"
	''' <summary>
	''' Every property returns a new Int64 parameter named after its column with an @ prefix, so
	''' callers may change one parameter without affecting any other condition.
	''' </summary>
	Protected class Parameters 
		
		Public Shared ReadOnly Property TournamentID As SQLiteParameter
			Get
				Return new SQLiteParameter("@TournamentID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID As SQLiteParameter
			Get
				Return new SQLiteParameter("@CountryID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID As SQLiteParameter
			Get
				Return new SQLiteParameter("@PlayerID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayinSingle As SQLiteParameter
			Get
				Return new SQLiteParameter("@PlayinSingle", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayInDouble As SQLiteParameter
			Get
				Return new SQLiteParameter("@PlayInDouble", DbType.Int64)
			End Get
		End Property

	End Class
	#End Region	

	#Region "ColumnNames"
	''' <summary>
	''' Column names as stored in the table; these are the keys passed to the base class's typed
	''' getters and setters.
	''' </summary>
	Public class ColumnNames
		
		Public Const TournamentID As String = "TournamentID"
		Public Const CountryID As String = "CountryID"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayinSingle As String = "PlayinSingle"
		Public Const PlayInDouble As String = "PlayInDouble"

		''' <summary>
		''' The map is filled on the first call and reused afterwards; a name with no entry makes
		''' the hashtable lookup return Nothing.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then
			
				ht = new Hashtable
			
				ht(TournamentID) = _TeamPlayers.PropertyNames.TournamentID
				ht(CountryID) = _TeamPlayers.PropertyNames.CountryID
				ht(PlayerID) = _TeamPlayers.PropertyNames.PlayerID
				ht(PlayinSingle) = _TeamPlayers.PropertyNames.PlayinSingle
				ht(PlayInDouble) = _TeamPlayers.PropertyNames.PlayInDouble

			End If
			
			Return CStr(ht(columnName))
			
		End Function

		''' <summary>
		''' Shared across all instances, so the map is built at most once per process unless it is
		''' reset.
		''' </summary>
		Shared Private ht  As Hashtable = Nothing		 		

	End Class		
	#End Region	
	
	#Region "PropertyNames"
	''' <summary>
	''' Property names on the entity; they are currently spelled the same as their columns, but the
	''' two maps keep the translation explicit in both directions.
	''' </summary>
	Public class PropertyNames
		
		Public Const TournamentID As String = "TournamentID"
		Public Const CountryID As String = "CountryID"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayinSingle As String = "PlayinSingle"
		Public Const PlayInDouble As String = "PlayInDouble"

		''' <summary>
		''' Inverse of ColumnNames.ToPropertyName, with the same lazy fill and the same Nothing
		''' result for an unknown name.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
			
				ht = new Hashtable
			
				ht(TournamentID) = _TeamPlayers.ColumnNames.TournamentID
				ht(CountryID) = _TeamPlayers.ColumnNames.CountryID
				ht(PlayerID) = _TeamPlayers.ColumnNames.PlayerID
				ht(PlayinSingle) = _TeamPlayers.ColumnNames.PlayinSingle
				ht(PlayInDouble) = _TeamPlayers.ColumnNames.PlayInDouble

			End If
			
			Return CStr(ht(propertyName))
			
		End Function

		Shared Private ht As Hashtable = Nothing		 			

	End Class		
	#End Region	

	#Region "StringPropertyNames"
	''' <summary>
	''' Names of the s_ string properties, which are each column's property name with an s_ prefix.
	''' </summary>
	Public class StringPropertyNames
		
		Public Const TournamentID As String = "s_TournamentID"
		Public Const CountryID As String = "s_CountryID"
		Public Const PlayerID As String = "s_PlayerID"
		Public Const PlayinSingle As String = "s_PlayinSingle"
		Public Const PlayInDouble As String = "s_PlayInDouble"

	End Class		
	#End Region

	#Region "Properties" 
		''' <summary>
		''' Reads and writes go through the base class's Long accessors, keyed by column name.
		''' </summary>
		Public Overridable Property TournamentID As Long
			Get
				Return MyBase.GetLong(ColumnNames.TournamentID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.TournamentID, Value)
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

		Public Overridable Property PlayerID As Long
			Get
				Return MyBase.GetLong(ColumnNames.PlayerID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.PlayerID, Value)
			End Set
		End Property

		Public Overridable Property PlayinSingle As Long
			Get
				Return MyBase.GetLong(ColumnNames.PlayinSingle)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.PlayinSingle, Value)
			End Set
		End Property

		Public Overridable Property PlayInDouble As Long
			Get
				Return MyBase.GetLong(ColumnNames.PlayInDouble)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.PlayInDouble, Value)
			End Set
		End Property


	#End Region  

	#Region "String Properties" 

		''' <summary>
		''' Empty string on the getter side means the column is null. On the setter side VB string
		''' comparison treats Nothing as equal to String.Empty, so both "" and Nothing make the
		''' column null. Any other value, such as "42", goes through SetLongAsString, and its Long
		''' result is assigned to TournamentID.
		''' </summary>
		Public Overridable Property s_TournamentID As string
			Get
				If Me.IsColumnNull(ColumnNames.TournamentID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.TournamentID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.TournamentID)
				Else
					Me.TournamentID = MyBase.SetLongAsString(ColumnNames.TournamentID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Same null-to-empty convention as s_TournamentID, applied to CountryID.
		''' </summary>
		Public Overridable Property s_CountryID As string
			Get
				If Me.IsColumnNull(ColumnNames.CountryID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.CountryID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID)
				Else
					Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Same null-to-empty convention, applied to PlayerID.
		''' </summary>
		Public Overridable Property s_PlayerID As string
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.PlayerID)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID)
				Else
					Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Same null-to-empty convention, applied to PlayinSingle.
		''' </summary>
		Public Overridable Property s_PlayinSingle As string
			Get
				If Me.IsColumnNull(ColumnNames.PlayinSingle) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.PlayinSingle)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayinSingle)
				Else
					Me.PlayinSingle = MyBase.SetLongAsString(ColumnNames.PlayinSingle, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' Same null-to-empty convention, applied to PlayInDouble.
		''' </summary>
		Public Overridable Property s_PlayInDouble As string
			Get
				If Me.IsColumnNull(ColumnNames.PlayInDouble) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.PlayInDouble)
				End If
			End Get
			Set(ByVal Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayInDouble)
				Else
					Me.PlayInDouble = MyBase.SetLongAsString(ColumnNames.PlayInDouble, Value)
				End If
			End Set
		End Property


	#End Region  	
	
	#Region "Where Clause"
    Public Partial Class WhereClause


	End Class	

	#End Region	
    
		''' <summary>
		''' An empty string declares that no column is filled in automatically by the database.
		''' </summary>
		public overrides function GetAutoKeyColumns() As String
			Return ""
		End Function
	
#Region "Query Functions"

	''' <summary>
	''' Unconditional: with no primary key the row cannot be identified for update, so any call to
	''' Save fails, including one on a row made with AddNew.
	''' </summary>
	Public Overrides Sub Save()
		Throw New Exception("Cannot Save, no primary key")
	End Sub
	
	#End Region	
	
	''' <summary>
	''' Loads through the base Query with "AND" as the argument and returns the Boolean result that
	''' Load produces.
	''' </summary>
	Public Function LoadAll() As Boolean
		
		Return MyBase.Query.Load("AND")
	
	End Function


End Class
