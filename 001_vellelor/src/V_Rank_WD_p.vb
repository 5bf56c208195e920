' Maps rows of the SQLite source "V_Rank_WD_p" onto a dOOdads entity whose twelve columns are all
' exposed as strings. Callers read values through the typed properties, or through the s_
' variants, which turn a null column into empty text and empty text back into null. To filter or
' aggregate, callers take WhereParameter or AggregateParameter objects from Where and Aggregate;
' each registers itself on the entity's Query as it is created, and LoadAll then loads using those
' registered conditions. ColumnNames and PropertyNames translate between column keys and property
' names, which differ only for Point, whose column key is lowercase "point". FlushData drops both
' cached clause objects, so the next Where or Aggregate access starts from fresh, empty caches.
Imports Finisar.SQLite

Imports MyGeneration.dOOdads

Public Class V_Rank_WD_p
    Inherits SQLiteEntity

	''' <summary>
	''' Query source and mapping name are both set to the same name, so rows are read from and
	''' mapped to that one source.
	''' </summary>
	Public Sub New()
		Me.QuerySource = "V_Rank_WD_p"
		Me.MappingName = "V_Rank_WD_p"
	End Sub

	''' <summary>
	''' Overrides only to forward to the base AddNew, so a new row is started exactly as
	''' SQLiteEntity does it.
	''' </summary>
	Public Overrides Sub AddNew()
		MyBase.AddNew()
	End Sub

	''' <summary>
	''' Nulling the two clause fields before the base flush means the next Where or Aggregate read
	''' builds new clause objects with empty caches, instead of handing back parameter objects
	''' cached before the flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing
		MyBase.FlushData()
	End Sub

#Region "Where Clause"
    ''' <summary>
    ''' Keeps one cached WhereParameter per column, built lazily from TearOff. Because the tear-off
    ''' registers each parameter on the entity's Query as it creates it, the first read of a
    ''' property such as Where.WDID both creates and registers the condition. Later reads return
    ''' that same object without registering again, until WhereClauseReset clears the cache.
    ''' </summary>
    Public Class WhereClause

#Region "TearOff's"
		''' <summary>
		''' Every property get here builds a brand-new WhereParameter and adds it to the owning
		''' entity's Query. Reading TearOff.WDID twice therefore registers two separate WDID
		''' conditions. This is how one column can be filtered more than once, since the cached
		''' properties of WhereClause hand back only a single object per column.
		''' </summary>
		Public class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
	
			Public ReadOnly Property WDID() As WhereParameter
				Get
					' The parameter pairs the column key with a freshly created SQLiteParameter
					' from Parameters; Equal is only the operand it starts with on the returned
					' object.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.WDID, Parameters.WDID, WhereParameter.Operand.Equal)
					' Registration happens inside the getter, so merely reading the property adds
					' the condition to the query, even if the caller never touches the returned
					' object.
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
	
			Public ReadOnly Property Point() As WhereParameter
				Get
					' The Point condition is keyed by the lowercase column name "point" taken from
					' ColumnNames.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point, WhereParameter.Operand.Equal)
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
	
			Public ReadOnly Property PlayerID2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
	
			Public ReadOnly Property PlayerName1() As WhereParameter
				Get
					' String columns such as the player and country names are built the same way;
					' every column gets the Equal operand to start with.
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName1, Parameters.PlayerName1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
	
			Public ReadOnly Property CountryID1() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID1, Parameters.CountryID1, WhereParameter.Operand.Equal)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property
	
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
	
			Public ReadOnly Property PlayerName2() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName2, Parameters.PlayerName2, WhereParameter.Operand.Equal)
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
	
	
			''' <summary>
			''' Back-reference to the owning WhereClause, used only to reach its entity's Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
#End Region	

		''' <summary>
		''' The first read pulls a parameter from TearOff, which registers it on Query, and then
		''' caches it. For example, reading Where.WDID three times registers one condition, not
		''' three, and all three reads return the same object.
		''' </summary>
		Public ReadOnly Property WDID() As WhereParameter 
			Get
				If _WDID_W Is Nothing Then
					_WDID_W = TearOff.WDID
				End If
				Return _WDID_W
			End Get
		End Property

		''' <summary>
		''' Same lazy pattern, so only the first read of Where.Point adds a "point" condition to the
		''' query.
		''' </summary>
		Public ReadOnly Property Point() As WhereParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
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

		Public ReadOnly Property PlayerID2() As WhereParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		''' <summary>
		''' Each of the remaining cached properties follows the pattern above: a null cache triggers
		''' one tear-off call, and every later read reuses its result.
		''' </summary>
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
		''' These cache fields stay Nothing until the matching property is first read;
		''' WhereClauseReset sets all of them back to Nothing.
		''' </summary>
		Private _WDID_W As WhereParameter = Nothing
		Private _Point_W As WhereParameter = Nothing
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _PlayerName1_W As WhereParameter = Nothing
		Private _CountryID1_W As WhereParameter = Nothing
		Private _CountryName1_W As WhereParameter = Nothing
		Private _CountryCode1_W As WhereParameter = Nothing
		Private _PlayerName2_W As WhereParameter = Nothing
		Private _CountryID2_W As WhereParameter = Nothing
		Private _CountryName2_W As WhereParameter = Nothing
		Private _CountryCode2_W As WhereParameter = Nothing

			''' <summary>
			''' Clears all twelve caches and then flushes the where parameters held by Query, so
			''' both the cached objects and the registered conditions go. Clearing only the caches
			''' would leave the old conditions on Query, and new reads would then register more on
			''' top of them.
			''' </summary>
			Public Sub WhereClauseReset()

			_WDID_W = Nothing
			_Point_W = Nothing
			_PlayerID1_W = Nothing
			_PlayerID2_W = Nothing
			_PlayerName1_W = Nothing
			_CountryID1_W = Nothing
			_CountryName1_W = Nothing
			_CountryCode1_W = Nothing
			_PlayerName2_W = Nothing
			_CountryID2_W = Nothing
			_CountryName2_W = Nothing
			_CountryCode2_W = Nothing
				Me._entity.Query.FlushWhereParameters()

			End Sub
	
		''' <summary>
		''' entity is the BusinessEntity whose Query receives the parameters; the Where property
		''' passes the owning V_Rank_WD_p here.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		Private _tearOff As TearOffWhereParameter
		''' <summary>
		''' Created on first use and reused for the life of this clause object. FlushData discards
		''' the clause object, and this tear-off goes with it.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				if _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' Reached by the tear-off through its back-reference to this clause, so both classes add
		''' parameters to the same Query.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	

    ''' <summary>
    ''' Passes "AND" to Query.Load as the word that joins the where parameters currently registered
    ''' on Query, and returns Query.Load's Boolean unchanged. Earlier conditions are not flushed
    ''' first, so any condition still registered from Where or TearOff reads takes part in the load.
    ''' </summary>
    Public Function LoadAll() As Boolean

        Return Me.Query.Load("AND")

    End Function
	
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Mirrors WhereClause for aggregates: one cached AggregateParameter per column, created
    ''' through TearOff and registered with Query.AddAggregateParameter on first read.
    ''' </summary>
    Public Class AggregateClause

#Region "AggregateParameter TearOff's"
	''' <summary>
	''' Each getter builds and registers a new AggregateParameter with no operand. Repeated reads
	''' therefore add repeated aggregate entries for the same column to Query.
	''' </summary>
	Public class TearOffAggregateParameter

		Public Sub New(ByVal clause As AggregateClause)
			Me._clause = clause
		End Sub
	
		Public ReadOnly Property WDID() As AggregateParameter
			Get
				' The local is named where, but it holds an AggregateParameter keyed by the column
				' name and a fresh SQLiteParameter.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.WDID, Parameters.WDID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Point() As AggregateParameter
			Get
				' Registers the Point aggregate under the lowercase column key "point".
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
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

		Public ReadOnly Property PlayerID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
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
		''' Back-reference to the owning AggregateClause, used only to reach its entity's Query.
		''' </summary>
		Private _clause as AggregateClause
	End Class
#End Region	

		''' <summary>
		''' Cached like the where side: two reads of Aggregate.WDID give the same object and
		''' register it only once.
		''' </summary>
		Public ReadOnly Property WDID() As AggregateParameter 
			Get
				If _WDID_W Is Nothing Then
					_WDID_W = TearOff.WDID
				End If
				Return _WDID_W
			End Get
		End Property

		Public ReadOnly Property Point() As AggregateParameter 
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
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

		Public ReadOnly Property PlayerID2() As AggregateParameter 
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		''' <summary>
		''' The remaining cached aggregate properties repeat the pattern: one tear-off call while
		''' the field is Nothing, then the cached object on every later read.
		''' </summary>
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
		''' Each field stays Nothing until its property is first read; AggregateClauseReset sets all
		''' of them back.
		''' </summary>
		Private _WDID_W As AggregateParameter = Nothing
		Private _Point_W As AggregateParameter = Nothing
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _PlayerName1_W As AggregateParameter = Nothing
		Private _CountryID1_W As AggregateParameter = Nothing
		Private _CountryName1_W As AggregateParameter = Nothing
		Private _CountryCode1_W As AggregateParameter = Nothing
		Private _PlayerName2_W As AggregateParameter = Nothing
		Private _CountryID2_W As AggregateParameter = Nothing
		Private _CountryName2_W As AggregateParameter = Nothing
		Private _CountryCode2_W As AggregateParameter = Nothing

			''' <summary>
			''' Clears the twelve aggregate caches and then the aggregate parameters held by Query,
			''' so later reads register fresh objects on an empty aggregate list.
			''' </summary>
			Public Sub AggregateClauseReset()

		_WDID_W = Nothing
		_Point_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerID2_W = Nothing
		_PlayerName1_W = Nothing
		_CountryID1_W = Nothing
		_CountryName1_W = Nothing
		_CountryCode1_W = Nothing
		_PlayerName2_W = Nothing
		_CountryID2_W = Nothing
		_CountryName2_W = Nothing
		_CountryCode2_W = Nothing
				Me._entity.Query.FlushAggregateParameters()

			End Sub
	
		''' <summary>
		''' entity is the BusinessEntity whose Query collects the aggregate parameters; the
		''' Aggregate property passes the owning V_Rank_WD_p.
		''' </summary>
		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		Private _tearOff As TearOffAggregateParameter
		''' <summary>
		''' Built once per AggregateClause and reused until FlushData replaces the clause object.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				if _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' Shared with the tear-off through its back-reference, so both paths register on the same
		''' Query.
		''' </summary>
		Private _entity As BusinessEntity
    End Class	

#End Region	

#Region "Parameters"
    ''' <summary>
    ''' Each property call returns a new SQLiteParameter, so no two clause parameters ever share one
    ''' parameter object. Every parameter is typed DbType.String, matching the string-only
    ''' properties of the entity. The class is Protected, so only this entity and its nested types
    ''' use it.
    ''' </summary>
    Protected class Parameters 
	
		Public Shared ReadOnly Property WDID As SQLiteParameter
			Get
				' The parameter takes its name from the ColumnNames key.
				Return New SQLiteParameter(ColumnNames.WDID, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Point As SQLiteParameter
			Get
				Return New SQLiteParameter("Point", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID1 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID1, DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property PlayerID2 As SQLiteParameter
			Get
				Return New SQLiteParameter(ColumnNames.PlayerID2, DbType.String)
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
#End Region	

#Region "ColumnNames"
    ''' <summary>
    ''' Column keys used by GetString/SetString, IsColumnNull and the clause parameters. Each key
    ''' matches its property name except Point.
    ''' </summary>
    Public Class ColumnNames
		Public Const WDID As String = "WDID"
		''' <summary>
		''' Lowercase key, unlike PropertyNames.Point ("Point"), so translations between the two
		''' naming schemes differ only for this column.
		''' </summary>
		Public Const Point As String = "point"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"

		''' <summary>
		''' Builds a shared Hashtable from column key to property name on the first call, then
		''' answers every call from it. For example, ToPropertyName("point") returns "Point", while
		''' ToPropertyName("Point") finds no key, because a default Hashtable compares strings
		''' case-sensitively, and CType of the missing entry returns Nothing.
		''' </summary>
		Shared Public Function ToPropertyName(ByVal columnName As String) As String

			If ht Is Nothing Then

				ht = new Hashtable
				ht(WDID) = V_Rank_WD_p.PropertyNames.WDID
				ht(Point) = V_Rank_WD_p.PropertyNames.Point
				ht(PlayerID1) = V_Rank_WD_p.PropertyNames.PlayerID1
				ht(PlayerID2) = V_Rank_WD_p.PropertyNames.PlayerID2
				ht(PlayerName1) = V_Rank_WD_p.PropertyNames.PlayerName1
				ht(CountryID1) = V_Rank_WD_p.PropertyNames.CountryID1
				ht(CountryName1) = V_Rank_WD_p.PropertyNames.CountryName1
				ht(CountryCode1) = V_Rank_WD_p.PropertyNames.CountryCode1
				ht(PlayerName2) = V_Rank_WD_p.PropertyNames.PlayerName2
				ht(CountryID2) = V_Rank_WD_p.PropertyNames.CountryID2
				ht(CountryName2) = V_Rank_WD_p.PropertyNames.CountryName2
				ht(CountryCode2) = V_Rank_WD_p.PropertyNames.CountryCode2

			End If

			' An unknown column name yields Nothing rather than an exception.
			Return CType(ht(columnName), String)

		End Function

		''' <summary>
		''' Shared by all instances and built lazily; it stays Nothing until ToPropertyName is first
		''' called.
		''' </summary>
		Shared private ht as Hashtable = Nothing

    End Class	
#End Region	
	
#Region "PropertyNames"
    ''' <summary>
    ''' Property names of the typed accessors, used as keys for ToColumnName.
    ''' </summary>
    Public Class PropertyNames
		Public Const WDID As String = "WDID"
		Public Const Point As String = "Point"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const PlayerName1 As String = "PlayerName1"
		Public Const CountryID1 As String = "CountryID1"
		Public Const CountryName1 As String = "CountryName1"
		Public Const CountryCode1 As String = "CountryCode1"
		Public Const PlayerName2 As String = "PlayerName2"
		Public Const CountryID2 As String = "CountryID2"
		Public Const CountryName2 As String = "CountryName2"
		Public Const CountryCode2 As String = "CountryCode2"

		''' <summary>
		''' Reverse of ColumnNames.ToPropertyName, built the same lazy way. For example,
		''' ToColumnName("Point") returns "point", ToColumnName("WDID") returns "WDID", and an
		''' unknown name returns Nothing.
		''' </summary>
		Shared Public Function ToColumnName(ByVal propertyName As String) As String

			If ht Is Nothing Then

				ht = new Hashtable
				ht(WDID) = V_Rank_WD_p.ColumnNames.WDID
				ht(Point) = V_Rank_WD_p.ColumnNames.Point
				ht(PlayerID1) = V_Rank_WD_p.ColumnNames.PlayerID1
				ht(PlayerID2) = V_Rank_WD_p.ColumnNames.PlayerID2
				ht(PlayerName1) = V_Rank_WD_p.ColumnNames.PlayerName1
				ht(CountryID1) = V_Rank_WD_p.ColumnNames.CountryID1
				ht(CountryName1) = V_Rank_WD_p.ColumnNames.CountryName1
				ht(CountryCode1) = V_Rank_WD_p.ColumnNames.CountryCode1
				ht(PlayerName2) = V_Rank_WD_p.ColumnNames.PlayerName2
				ht(CountryID2) = V_Rank_WD_p.ColumnNames.CountryID2
				ht(CountryName2) = V_Rank_WD_p.ColumnNames.CountryName2
				ht(CountryCode2) = V_Rank_WD_p.ColumnNames.CountryCode2

			End If

			Return CType(ht(propertyName), String)

		End Function

		''' <summary>
		''' Separate from the table in ColumnNames, so each direction is filled independently on its
		''' own first call.
		''' </summary>
		Shared private ht as Hashtable = Nothing
    End Class	
#End Region		
	
#Region "StringPropertyNames"
    ''' <summary>
    ''' Names of the s_ text accessors: each is the property name with the prefix "s_".
    ''' </summary>
    Public Class StringPropertyNames
		Public Const WDID As String = "s_WDID"
		Public Const Point As String = "s_Point"
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const PlayerName1 As String = "s_PlayerName1"
		Public Const CountryID1 As String = "s_CountryID1"
		Public Const CountryName1 As String = "s_CountryName1"
		Public Const CountryCode1 As String = "s_CountryCode1"
		Public Const PlayerName2 As String = "s_PlayerName2"
		Public Const CountryID2 As String = "s_CountryID2"
		Public Const CountryName2 As String = "s_CountryName2"
		Public Const CountryCode2 As String = "s_CountryCode2"

    End Class	
#End Region	

#Region "Properties"
		''' <summary>
		''' Reads and writes go straight to the base column store under the ColumnNames key; every
		''' column of this entity is handled as a string.
		''' </summary>
		Public Overridable Property WDID As String
			Get
				Return MyBase.GetString(ColumnNames.WDID)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.WDID, Value)
			End Set
		End Property

		''' <summary>
		''' Uses the "point" key, so the property name and column key differ here, unlike every
		''' other column.
		''' </summary>
		Public Overridable Property Point As String
			Get
				Return MyBase.GetString(ColumnNames.Point)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.Point, Value)
			End Set
		End Property

		''' <summary>
		''' The remaining typed properties follow the same pattern, and each is Overridable, so the
		''' s_ setters below pass through any override.
		''' </summary>
		Public Overridable Property PlayerID1 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID1)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.PlayerID1, Value)
			End Set
		End Property

		Public Overridable Property PlayerID2 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerID2)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.PlayerID2, Value)
			End Set
		End Property

		Public Overridable Property PlayerName1 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName1)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.PlayerName1, Value)
			End Set
		End Property

		Public Overridable Property CountryID1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID1)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.CountryID1, Value)
			End Set
		End Property

		Public Overridable Property CountryName1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName1)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.CountryName1, Value)
			End Set
		End Property

		Public Overridable Property CountryCode1 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode1)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.CountryCode1, Value)
			End Set
		End Property

		Public Overridable Property PlayerName2 As String
			Get
				Return MyBase.GetString(ColumnNames.PlayerName2)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.PlayerName2, Value)
			End Set
		End Property

		Public Overridable Property CountryID2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryID2)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.CountryID2, Value)
			End Set
		End Property

		Public Overridable Property CountryName2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryName2)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.CountryName2, Value)
			End Set
		End Property

		Public Overridable Property CountryCode2 As String
			Get
				Return MyBase.GetString(ColumnNames.CountryCode2)
			End Get
			Set(Value As String)
				MyBase.SetString(ColumnNames.CountryCode2, Value)
			End Set
		End Property


	''' <summary>
	''' A null column reads as String.Empty here, so callers that bind to text never receive Nothing
	''' from this accessor.
	''' </summary>
	Public Overridable Property s_WDID As String
		Get
			If Me.IsColumnNull(ColumnNames.WDID) Then
				Return String.Empty
			Else	
			Return MyBase.GetStringAsString(ColumnNames.WDID)
			End If
		End Get
		Set(Value As String)
			' VB's = treats Nothing as equal to String.Empty, so assigning either "" or Nothing
			' stores a null in the column rather than an empty string.
			If String.Empty = Value then
				Me.SetColumnNull(ColumnNames.WDID)
			Else
				' Non-empty text passes through SetStringAsString, and the result is assigned
				' through the Overridable WDID property, so an override of WDID also sees values
				' set through s_WDID.
				Me.WDID = MyBase.SetStringAsString(ColumnNames.WDID, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Same null-to-empty mapping for the "point" column. For example, setting s_Point to "" makes
	''' IsColumnNull("point") true, and s_Point then reads back as "".
	''' </summary>
	Public Overridable Property s_Point As String
		Get
			If Me.IsColumnNull(ColumnNames.Point) Then
				Return String.Empty
			Else	
			Return MyBase.GetStringAsString(ColumnNames.Point)
			End If
		End Get
		Set(Value As String)
			If String.Empty = Value then
				Me.SetColumnNull(ColumnNames.Point)
			Else
				Me.Point = MyBase.SetStringAsString(ColumnNames.Point, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' From here on, each s_ property repeats the same two rules for its own column: null reads as
	''' empty text, and empty or Nothing writes a null.
	''' </summary>
	Public Overridable Property s_PlayerID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1) Then
				Return String.Empty
			Else	
			Return MyBase.GetStringAsString(ColumnNames.PlayerID1)
			End If
		End Get
		Set(Value As String)
			If String.Empty = Value then
				Me.SetColumnNull(ColumnNames.PlayerID1)
			Else
				Me.PlayerID1 = MyBase.SetStringAsString(ColumnNames.PlayerID1, Value)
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
		Set(Value As String)
			If String.Empty = Value then
				Me.SetColumnNull(ColumnNames.PlayerID2)
			Else
				Me.PlayerID2 = MyBase.SetStringAsString(ColumnNames.PlayerID2, Value)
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
		Set(Value As String)
			If String.Empty = Value then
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
		Set(Value As String)
			If String.Empty = Value then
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
		Set(Value As String)
			If String.Empty = Value then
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
		Set(Value As String)
			If String.Empty = Value then
				Me.SetColumnNull(ColumnNames.CountryCode1)
			Else
				Me.CountryCode1 = MyBase.SetStringAsString(ColumnNames.CountryCode1, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' Player and country text for the second side uses the same get and set rules as the first
	''' side.
	''' </summary>
	Public Overridable Property s_PlayerName2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName2) Then
				Return String.Empty
			Else	
			Return MyBase.GetStringAsString(ColumnNames.PlayerName2)
			End If
		End Get
		Set(Value As String)
			If String.Empty = Value then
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
		Set(Value As String)
			If String.Empty = Value then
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
		Set(Value As String)
			If String.Empty = Value then
				Me.SetColumnNull(ColumnNames.CountryName2)
			Else
				Me.CountryName2 = MyBase.SetStringAsString(ColumnNames.CountryName2, Value)
			End If
		End Set
	End Property

	''' <summary>
	''' The last s_ accessor again routes non-empty values through its typed property, CountryCode2.
	''' </summary>
	Public Overridable Property s_CountryCode2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode2) Then
				Return String.Empty
			Else	
			Return MyBase.GetStringAsString(ColumnNames.CountryCode2)
			End If
		End Get
		Set(Value As String)
			If String.Empty = Value then
				Me.SetColumnNull(ColumnNames.CountryCode2)
			Else
				Me.CountryCode2 = MyBase.SetStringAsString(ColumnNames.CountryCode2, Value)
			End If
		End Set
	End Property


#End Region  
	
#Region "Where Clause"
    ''' <summary>
    ''' Created on first access and bound to this entity. Repeated reads return the same clause
    ''' object, and with it the same cached parameters, until FlushData sets the field back to
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Where() As WhereClause
        Get
            If _whereClause Is Nothing Then
                _whereClause = New V_Rank_WD_p.WhereClause(Me)
            End If
            Return _whereClause
        End Get
    End Property

    ''' <summary>
    ''' Same lazy creation for the aggregate clause, also discarded by FlushData.
    ''' </summary>
    Public ReadOnly Property Aggregate() As AggregateClause
        Get
            If _aggregateClause Is Nothing Then
                _aggregateClause = New V_Rank_WD_p.AggregateClause(Me)
            End If
            Return _aggregateClause
        End Get
    End Property


	''' <summary>
	''' Both fields start as Nothing and are set back to Nothing by FlushData; the two properties
	''' above are the only places that assign them.
	''' </summary>
	Private _whereClause As WhereClause = Nothing
	Private _aggregateClause As AggregateClause = Nothing

#End Region	

	''' <summary>
	''' All three write-command overrides return Nothing, so this entity builds no insert, update or
	''' delete command for V_Rank_WD_p.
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
