' Maps each row of the V_Rank_WS_p view onto typed Long and String properties and onto text
' properties prefixed s_, all keyed by the constants in ColumnNames. Filters and aggregates are
' built through the Where and Aggregate clauses. The entity creates each clause on first use, and
' the clause registers parameters on the base Query. LoadAll then runs Query.Load. The clause
' objects and their cached parameters live until FlushData or the matching reset method, so
' parameters set before one load are still registered at the next. ColumnNames and PropertyNames
' translate between column and property names, which differ only for the point column.
Imports MyGeneration.dOOdads

''' <summary>
''' Read-only entity over the V_Rank_WS_p view. Rows can be loaded, filtered, aggregated and read as
''' typed values or text, but insert, update and delete commands are never built.
''' </summary>
Public Class V_Rank_WS_p
	Inherits MyGeneration.dOOdads.SQLiteEntity

	''' <summary>
	''' Points both QuerySource and MappingName at the view. Derived entities in this program, such
	''' as V_MatchesWS and V_Winner_WD, set both values again in their own constructors to read
	''' another view that has the same columns.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Rank_WS_p"
		Me.MappingName = "V_Rank_WS_p"
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Holds one equality filter per column, all registered on the owning entity's Query. The named
    ''' properties below reuse a single parameter per column. TearOff hands out a fresh parameter on
    ''' every read.
    ''' </summary>
    Public Class WhereClause

		''' <summary>
		''' The entity is kept so that every parameter built later can be added to its Query. One
		''' clause instance serves that entity until FlushData drops it.
		''' </summary>
		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			Me._entity = entity
		End Sub
		
		''' <summary>
		''' Created once per clause and then reused. The tear-off object holds only a back-reference
		''' to this clause, so caching it changes nothing about which parameters get added.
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
		''' Each getter here builds a new WhereParameter and appends it to the query. Reading the
		''' same property twice therefore adds two separate conditions on that column; it does not
		''' reuse the first one.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
	
	
			''' <summary>
			''' The new parameter starts with the Equal operand and a SQLite parameter from
			''' Parameters.WSID. The caller fills in its value after this getter returns.
			''' </summary>
			Public ReadOnly Property WSID() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WSID, Parameters.WSID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Filters on ColumnNames.Point, whose value is the lowercase "point", since that is
			''' the name the view's column carries.
			''' </summary>
			Public ReadOnly Property Point() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property PlayerID_1() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID_1, Parameters.PlayerID_1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			''' <summary>
			''' Same shape for a text column: Parameters.PlayerName supplies a DbType.String
			''' parameter, so the comparison is made against text rather than a number.
			''' </summary>
			Public ReadOnly Property PlayerName() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryID() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryName() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property CountryCode() As MyGeneration.dOOdads.WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode, Parameters.CountryCode, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			''' <summary>
			''' A back-reference used to reach the clause's private _entity. In VB a nested class
			''' may read the private members of the class that contains it.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' The first read goes through TearOff and registers the parameter. Later reads return the
		''' same cached object. Setting its value again therefore changes that one condition instead
		''' of adding another on WSID.
		''' </summary>
		Public ReadOnly Property WSID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _WSID_W Is Nothing Then
					_WSID_W = TearOff.WSID
				End If
				Return _WSID_W
			End Get
		End Property

		Public ReadOnly Property Point() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Public ReadOnly Property PlayerID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerID_W Is Nothing Then
					_PlayerID_W = TearOff.PlayerID
				End If
				Return _PlayerID_W
			End Get
		End Property

		Public ReadOnly Property PlayerID_1() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerID_1_W Is Nothing Then
					_PlayerID_1_W = TearOff.PlayerID_1
				End If
				Return _PlayerID_1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _PlayerName_W Is Nothing Then
					_PlayerName_W = TearOff.PlayerName
				End If
				Return _PlayerName_W
			End Get
		End Property

		''' <summary>
		''' Every named property follows the pattern above, so for any one column at most one
		''' condition is added through these properties between resets.
		''' </summary>
		Public ReadOnly Property CountryID() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryID_W Is Nothing Then
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property CountryName() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryName_W Is Nothing Then
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As MyGeneration.dOOdads.WhereParameter 
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		''' <summary>
		''' Cache slots for the named properties. Nothing means that no parameter for that column
		''' has been registered through this clause since it was built or since the last
		''' WhereClauseReset.
		''' </summary>
		Private _WSID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _Point_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerID_1_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _PlayerName_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryID_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryName_W As MyGeneration.dOOdads.WhereParameter = Nothing
		Private _CountryCode_W As MyGeneration.dOOdads.WhereParameter = Nothing

		''' <summary>
		''' Clears both sides together. Dropping only the cache would leave the old conditions in
		''' the query. Flushing only the query would leave the named properties returning parameters
		''' that the query no longer holds.
		''' </summary>
		Public Sub WhereClauseReset()

		_WSID_W = Nothing
		_Point_W = Nothing
		_PlayerID_W = Nothing
		_PlayerID_1_W = Nothing
		_PlayerName_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
			Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		Private _tearOff As TearOffWhereParameter
    End Class	

	''' <summary>
	''' Built on first use with this entity as its owner. It stays in _whereClause until FlushData
	''' sets it back to Nothing.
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
    ''' Mirrors WhereClause, but registers AggregateParameter objects through AddAggregateParameter.
    ''' These objects are built from just the column name and its SQLite parameter, with no operand.
    ''' </summary>
    Public Class AggregateClause

		Public Sub New(ByVal entity As MyGeneration.dOOdads.BusinessEntity)
			Me._entity = entity
		End Sub
		
		Public ReadOnly Property TearOff() As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = New TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

#Region "AggregateParameter TearOff's"
		''' <summary>
		''' Every read appends a new aggregate on that column. Reading WSID twice here therefore
		''' registers two aggregates on WSID with the query.
		''' </summary>
		Public class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
		Public ReadOnly Property WSID() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WSID, Parameters.WSID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Point() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID, Parameters.PlayerID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID_1() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID_1, Parameters.PlayerID_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName, Parameters.PlayerName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID, Parameters.CountryID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode() As MyGeneration.dOOdads.AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode, Parameters.CountryCode)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			Private _clause as AggregateClause
		End Class
#End Region	

		''' <summary>
		''' Cached in the same way as the where properties: only the first read registers an
		''' aggregate, and later reads return that object so the caller can configure it further.
		''' </summary>
		Public ReadOnly Property WSID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _WSID_W Is Nothing Then
					_WSID_W = TearOff.WSID
				End If
				Return _WSID_W
			End Get
		End Property

		Public ReadOnly Property Point() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Public ReadOnly Property PlayerID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerID_W Is Nothing Then
					_PlayerID_W = TearOff.PlayerID
				End If
				Return _PlayerID_W
			End Get
		End Property

		Public ReadOnly Property PlayerID_1() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerID_1_W Is Nothing Then
					_PlayerID_1_W = TearOff.PlayerID_1
				End If
				Return _PlayerID_1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _PlayerName_W Is Nothing Then
					_PlayerName_W = TearOff.PlayerName
				End If
				Return _PlayerName_W
			End Get
		End Property

		Public ReadOnly Property CountryID() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryID_W Is Nothing Then
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property CountryName() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryName_W Is Nothing Then
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As MyGeneration.dOOdads.AggregateParameter 
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		Private _WSID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _Point_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerID_1_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _PlayerName_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryID_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryName_W As MyGeneration.dOOdads.AggregateParameter = Nothing
		Private _CountryCode_W As MyGeneration.dOOdads.AggregateParameter = Nothing

		''' <summary>
		''' Nulls every cached aggregate and flushes the query's aggregate list. This method does
		''' not touch the WhereClause cache, so filters set through Where survive an aggregate
		''' reset.
		''' </summary>
		Public Sub AggregateClauseReset()

		_WSID_W = Nothing
		_Point_W = Nothing
		_PlayerID_W = Nothing
		_PlayerID_1_W = Nothing
		_PlayerName_W = Nothing
		_CountryID_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As MyGeneration.dOOdads.BusinessEntity
		Private _tearOff As TearOffAggregateParameter
    End Class	

	''' <summary>
	''' Created lazily and kept per entity like Where, and FlushData drops it in the same way.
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
	''' Overrides only to call the base method. No defaults are assigned to the new row's columns
	''' here.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
						
	End Sub
	

	''' <summary>
	''' Both clause objects are dropped before the base flush. The next Where or Aggregate access
	''' then builds a fresh clause with empty caches instead of returning parameters from the
	''' earlier query.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = nothing
		Me._aggregateClause = nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Runs Query.Load with "AND" and does no filter setup of its own. Parameters added through
	''' Where or Aggregate and not yet reset are still registered on Query when this runs.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return MyBase.Query.Load("AND")
		
	End Function

	
	#Region "Parameters"
    ''' <summary>
    ''' Each getter builds a new SQLiteParameter, so no two where or aggregate parameters share one
    ''' instance. The names are plain column or property names with no "@" prefix.
    ''' </summary>
    Protected class Parameters

		Public Shared ReadOnly Property WSID As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.WSID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Point As Finisar.SQLite.SQLiteParameter
			Get
				' The name given here is the literal "Point", which matches PropertyNames.Point;
				' every other parameter in this class takes its name from ColumnNames.
				Return New Finisar.SQLite.SQLiteParameter("Point", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID_1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerID_1, DbType.Int64)
			End Get
		End Property

		''' <summary>
		''' The three text columns, PlayerName, CountryName and CountryCode, use DbType.String. All
		''' the others use DbType.Int64, matching the Long properties below.
		''' </summary>
		Public Shared ReadOnly Property PlayerName As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.PlayerName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryID As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryID, DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property CountryName As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryName, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property CountryCode As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter(ColumnNames.CountryCode, DbType.String)
			End Get
		End Property

	End Class
	#End Region	

	#Region "ColumnNames"
    ''' <summary>
    ''' Column names as the view exposes them. They key every Get and Set call and every parameter,
    ''' and each one equals its property name except point.
    ''' </summary>
    Public class ColumnNames

		Public Const WSID As String = "WSID"
		Public Const Point As String = "point"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerID_1 As String = "PlayerID_1"
		Public Const PlayerName As String = "PlayerName"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"

		''' <summary>
		''' The shared table is filled on the first call and then reused by every instance. Lookup
		''' is case-sensitive and unknown keys yield Nothing. For example, ToPropertyName("point")
		''' returns "Point", while ToPropertyName("Point") finds no key and returns Nothing.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(WSID) = ColumnNames.WSID
				' The only entry whose value differs from its key: "point" maps to
				' PropertyNames.Point, which is "Point".
				ht(Point) = PropertyNames.Point
				ht(PlayerID) = ColumnNames.PlayerID
				ht(PlayerID_1) = ColumnNames.PlayerID_1
				ht(PlayerName) = ColumnNames.PlayerName
				ht(CountryID) = ColumnNames.CountryID
				ht(CountryName) = ColumnNames.CountryName
				ht(CountryCode) = ColumnNames.CountryCode

			End If
			
			Return CType(ht(columnName), String)
			
		End Function
		
		Shared Private ht As Hashtable = Nothing		
	End Class
	#End Region	
	
	#Region "PropertyNames"
    Public class PropertyNames

		Public Const WSID As String = "WSID"
		Public Const Point As String = "Point"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerID_1 As String = "PlayerID_1"
		Public Const PlayerName As String = "PlayerName"
		Public Const CountryID As String = "CountryID"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"

		''' <summary>
		''' The inverse of ColumnNames.ToPropertyName. ToColumnName("Point") returns "point", every
		''' other known property maps to itself, and an unknown name gives Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then
			
				ht = new Hashtable
				
				ht(WSID) = PropertyNames.WSID
				ht(Point) = ColumnNames.Point
				ht(PlayerID) = PropertyNames.PlayerID
				ht(PlayerID_1) = PropertyNames.PlayerID_1
				ht(PlayerName) = PropertyNames.PlayerName
				ht(CountryID) = PropertyNames.CountryID
				ht(CountryName) = PropertyNames.CountryName
				ht(CountryCode) = PropertyNames.CountryCode

			End If
			
			Return CType(ht(propertyName), String)
			
		End Function


		Shared Private ht As Hashtable = Nothing		
	End Class
	#End Region
	
	#Region "StringPropertyNames"
    ''' <summary>
    ''' Each constant is the name of the typed property prefixed with "s_", matching the text-valued
    ''' properties further down.
    ''' </summary>
    Public class StringPropertyNames

		Public Const WSID As String = "s_WSID"
		Public Const Point As String = "s_Point"
		Public Const PlayerID As String = "s_PlayerID"
		Public Const PlayerID_1 As String = "s_PlayerID_1"
		Public Const PlayerName As String = "s_PlayerName"
		Public Const CountryID As String = "s_CountryID"
		Public Const CountryName As String = "s_CountryName"
		Public Const CountryCode As String = "s_CountryCode"

	End Class
	#End Region		
	
	#Region "Properties" 
		''' <summary>
		''' Typed accessors read and write the current row through the base GetLong and SetLong,
		''' keyed by ColumnNames. It is the column constant, not the property name, that must match
		''' the view, which for Point is "point".
		''' </summary>
		Public Overridable Property WSID As Long
			Get
				Return MyBase.GetLong(ColumnNames.WSID)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.WSID, Value)
			End Set
		End Property

		Public Overridable Property Point As Long
			Get
				Return MyBase.GetLong(ColumnNames.Point)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.Point, Value)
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

		Public Overridable Property PlayerID_1 As Long
			Get
				Return MyBase.GetLong(ColumnNames.PlayerID_1)
			End Get
			Set(ByVal Value As Long)
				MyBase.SetLong(ColumnNames.PlayerID_1, Value)
			End Set
		End Property

		''' <summary>
		''' String columns go through GetString and SetString. What a null column returns here
		''' depends on the base; s_PlayerName, by contrast, returns an empty string for null.
		''' </summary>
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
		''' A null column reads as String.Empty, and assigning String.Empty stores null, so "" and
		''' null are one state through this property. Any other text is converted by SetLongAsString
		''' before it is stored.
		''' </summary>
		Public Overridable Property s_WSID As String
			Get
				If Me.IsColumnNull(ColumnNames.WSID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.WSID)
				End If
			End Get
			Set(Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.WSID)
				Else
					' The value converted from text is written back through the typed property, so
					' any override of WSID also runs when s_WSID is set.
					Me.WSID = MyBase.SetLongAsString(ColumnNames.WSID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_Point As String
			Get
				If Me.IsColumnNull(ColumnNames.Point) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.Point)
				End If
			End Get
			Set(Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.Point)
				Else
					Me.Point = MyBase.SetLongAsString(ColumnNames.Point, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.PlayerID)
				End If
			End Get
			Set(Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID)
				Else
					Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_PlayerID_1 As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerID_1) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.PlayerID_1)
				End If
			End Get
			Set(Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerID_1)
				Else
					Me.PlayerID_1 = MyBase.SetLongAsString(ColumnNames.PlayerID_1, Value)
				End If
			End Set
		End Property

		''' <summary>
		''' The same rule holds for text columns, so an empty player name cannot be stored through
		''' s_PlayerName. Assigning "" sets the column to null, and reading it back returns "".
		''' </summary>
		Public Overridable Property s_PlayerName As String
			Get
				If Me.IsColumnNull(ColumnNames.PlayerName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.PlayerName)
				End If
			End Get
			Set(Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.PlayerName)
				Else
					Me.PlayerName = MyBase.SetStringAsString(ColumnNames.PlayerName, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryID As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryID) Then
					Return String.Empty
				Else
					Return MyBase.GetLongAsString(ColumnNames.CountryID)
				End If
			End Get
			Set(Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryID)
				Else
					Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryName As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryName) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryName)
				End If
			End Get
			Set(Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryName)
				Else
					Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)
				End If
			End Set
		End Property

		Public Overridable Property s_CountryCode As String
			Get
				If Me.IsColumnNull(ColumnNames.CountryCode) Then
					Return String.Empty
				Else
					Return MyBase.GetStringAsString(ColumnNames.CountryCode)
				End If
			End Get
			Set(Value As String)
				If String.Empty = value Then
					Me.SetColumnNull(ColumnNames.CountryCode)
				Else
					Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)
				End If
			End Set
		End Property


	#End Region  	
	
	''' <summary>
	''' With no CreateParameters step in this class, the Parameters class above is used only for
	''' where and aggregate conditions.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
	 return Nothing				
	End Function
	
	Protected Overrides Function GetUpdateCommand() As IDbCommand
	 return Nothing		
	End Function
	
	Protected Overrides Function GetDeleteCommand() As IDbCommand
	return Nothing		
	End Function
	

End Class
