' Exposes the SQLite view or table named V_TournamentRankPoint as a dOOdads entity with three
' columns: TournamentID, Round and Point. Typed properties read and write the current row through
' the base getters and setters, and the s_ properties turn an empty string into a column null in
' both directions. Where and Aggregate lazily create clause objects whose column properties
' register parameters with the entity's Query before a load. The entity supplies no insert, update
' or delete command of its own.
Imports MyGeneration.dOOdads

Public Class V_TournamentRankPoint
    Inherits MyGeneration.dOOdads.SQLiteEntity

    Public Sub New() 
    
        ' The constructor points both the query source and the mapping at the same name, so loads
        ' read from it and rows map back to it.
        Me.QuerySource = "V_TournamentRankPoint"
        Me.MappingName = "V_TournamentRankPoint"

    End Sub

	'=================================================================
	'  Public Overrides Sub AddNew()
	'=================================================================
	Public Overrides Sub AddNew()
		MyBase.AddNew()

	End Sub
	
	''' <summary>
	''' Dropping the two cached clause objects makes the next Where or Aggregate access build new
	''' ones, so WhereParameter and AggregateParameter objects cached inside them are not reused
	''' after a flush.
	''' </summary>
	Public Overrides Sub FlushData()
		Me._whereClause = Nothing
		Me._aggregateClause = Nothing		
		MyBase.FlushData()
	End Sub
	
		
	''' <summary>
	''' Hands Query.Load the "AND" conjunction and returns its Boolean result.
	''' </summary>
	Public Function LoadAll() As Boolean
	
		Return Me.Query.Load("AND")

	End Function

	''' <summary>
	''' Reads and writes the TournamentID column of the current row as a Long through the base
	''' accessors.
	''' </summary>
	Public Overridable Property TournamentID As Long
		Get
			Return MyBase.GetLong("TournamentID")
		End Get
		Set(ByVal Value As Long)				
			MyBase.SetLong("TournamentID", value)
		End Set
	End Property

	Public Overridable Property Round As String
		Get
			Return MyBase.GetString("Round")
		End Get
		Set(ByVal Value As String)				
			MyBase.SetString("Round", value)
		End Set
	End Property

	Public Overridable Property Point As Long
		Get
			Return MyBase.GetLong("Point")
		End Get
		Set(ByVal Value As Long)				
			MyBase.SetLong("Point", value)
		End Set
	End Property


	''' <summary>
	''' Null and empty text are treated as the same value: setting s_Point to "" marks Point null,
	''' and reading s_Point back then gives "" instead of "0".
	''' </summary>
	Public Overridable Property s_TournamentID As String
		Get
			If Me.IsColumnNull("TournamentID") Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString("TournamentID")
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull("TournamentID")
			Else
				' The converted value is assigned through Me.TournamentID, so an override of the
				' typed property also runs when the string form is set.
				Me.TournamentID = MyBase.SetLongAsString("TournamentID", Value)
			End If				
		End Set
	End Property

	Public Overridable Property s_Round As String
		Get
			If Me.IsColumnNull("Round") Then
				Return String.Empty
			Else
				Return MyBase.GetStringAsString("Round")
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull("Round")
			Else
				Me.Round = MyBase.SetStringAsString("Round", Value)
			End If				
		End Set
	End Property

	Public Overridable Property s_Point As String
		Get
			If Me.IsColumnNull("Point") Then
				Return String.Empty
			Else
				Return MyBase.GetLongAsString("Point")
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull("Point")
			Else
				Me.Point = MyBase.SetLongAsString("Point", Value)
			End If				
		End Set
	End Property


	'	
	' Where Clause
	'
	Public ReadOnly Property Where() As WhereClause
		Get
			' The clause is created on first use and kept until FlushData clears it, so all reads
			' of Where share one WhereClause.
			If _whereClause Is Nothing Then
				_whereClause = New WhereClause(Me)
			End If
			Return _whereClause			
		End Get
	End Property	
	Private _whereClause As WhereClause = Nothing		
	
	'
	' Aggregate Clause
	'
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				_aggregateClause = New AggregateClause(Me)
			End If
			Return _aggregateClause			
		End Get
	End Property	
	Private _aggregateClause As AggregateClause = Nothing		

	''' <summary>
	''' The insert, update and delete command factories all return Nothing.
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
	''' Each getter builds a new SQLiteParameter, so every registered condition gets its own
	''' instance. The DbType follows the property type: Int64 for the Long columns and String for
	''' Round.
	''' </summary>
	Protected class Parameters 
	
		Public Shared ReadOnly Property TournamentID As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("TournamentID", DbType.Int64)
			End Get
		End Property

		Public Shared ReadOnly Property Round As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Round", DbType.String)
			End Get
		End Property

		Public Shared ReadOnly Property Point As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Point", DbType.Int64)
			End Get
		End Property


	End Class
	
	''' <summary>
	''' Column and property names are the same text here, so ToPropertyName maps each of the three
	''' names to itself. The table is filled on the first call. A name that is not one of the three
	''' finds no key and yields Nothing.
	''' </summary>
	Public Class ColumnNames
		Public Const TournamentID As String = "TournamentID"
		Public Const Round As String = "Round"
		Public Const Point As String = "Point"

		Shared Private ht As Hashtable = Nothing

		Shared Public Function ToPropertyName(columnName As String) As String

			If ht Is Nothing Then

				ht = New Hashtable

				ht(TournamentID) = V_TournamentRankPoint.PropertyNames.TournamentID
				ht(Round) = V_TournamentRankPoint.PropertyNames.Round
				ht(Point) = V_TournamentRankPoint.PropertyNames.Point

			End If

			Return CType(ht(columnName), String)

		End Function

	End Class
		
	''' <summary>
	''' ToColumnName is the reverse lookup and is filled lazily in the same way.
	''' </summary>
	Public Class PropertyNames
		Public Const TournamentID As String = "TournamentID"
		Public Const Round As String = "Round"
		Public Const Point As String = "Point"

		Shared Private ht As Hashtable = Nothing

		Shared Public Function ToColumnName(propertyName As String) As String

			If ht Is Nothing Then

				ht = New Hashtable

				ht(TournamentID) = V_TournamentRankPoint.ColumnNames.TournamentID
				ht(Round) = V_TournamentRankPoint.ColumnNames.Round
				ht(Point) = V_TournamentRankPoint.ColumnNames.Point

			End If

			Return CType(ht(propertyName), String)

		End Function

	End Class
	
	''' <summary>
	''' Names of the string-typed s_ properties, for code that refers to these properties by name.
	''' </summary>
	Public Class StringPropertyNames
		Public Const TournamentID As String = "s_TournamentID"
		Public Const Round As String = "s_Round"
		Public Const Point As String = "s_Point"

	End Class
	

	Public Class WhereClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' The first read registers a parameter through TearOff and caches it, and later reads
		''' return that same object, so this property gives one condition per column. For two
		''' conditions on one column, such as Point &gt;= 10 and Point &lt;= 20, the second must
		''' come from TearOff.Point.
		''' </summary>
		Public ReadOnly Property TournamentID() As WhereParameter
			Get
				If _TournamentID_W Is Nothing Then
					_TournamentID_W = TearOff.TournamentID
				End If
				Return _TournamentID_W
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

		Public ReadOnly Property Point() As WhereParameter
			Get
				If _Point_W Is Nothing Then
					_Point_W = TearOff.Point
				End If
				Return _Point_W
			End Get
		End Property

		Private _TournamentID_W As WhereParameter = Nothing
		Private _Round_W As WhereParameter = Nothing
		Private _Point_W As WhereParameter = Nothing

		''' <summary>
		''' Clearing the three caches and flushing the Query's where parameters keeps both in step,
		''' so the next column access registers a fresh parameter.
		''' </summary>
		Public Sub WhereClauseReset()

			_TournamentID_W = Nothing
			_Round_W = Nothing
			_Point_W = Nothing
				Me._entity.Query.FlushWhereParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffWhereParameter

		Public Class TearOffWhereParameter

			Public Sub New(ByVal clause As WhereClause)
				Me._clause = clause
			End Sub
		
	
			''' <summary>
			''' Every read creates a new parameter and adds it to the entity's Query, so reading the
			''' same property twice adds two conditions.
			''' </summary>
			Public ReadOnly Property TournamentID() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.TournamentID, Parameters.TournamentID)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Round() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Round, Parameters.Round)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property

			Public ReadOnly Property Point() As WhereParameter
				Get
					Dim where As WhereParameter = New WhereParameter(ColumnNames.Point, Parameters.Point)
					Me._clause._entity.Query.AddWhereParemeter(where)
					Return where
				End Get
			End Property


			Private _clause as WhereClause
		End Class
	End Class

	''' <summary>
	''' Mirrors WhereClause for aggregate parameters: cached per-column properties plus a TearOff
	''' that registers a new one on every read.
	''' </summary>
	Public Class AggregateClause

		Public Sub New(ByVal entity As BusinessEntity)
			Me._entity = entity
		End Sub
		
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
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

		Public ReadOnly Property Round() As AggregateParameter
			Get
				If _Round_W Is Nothing Then
					_Round_W = TearOff.Round
				End If
				Return _Round_W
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

		Private _TournamentID_W As AggregateParameter = Nothing
		Private _Round_W As AggregateParameter = Nothing
		Private _Point_W As AggregateParameter = Nothing

		''' <summary>
		''' Resets the cached aggregate parameters and flushes those registered on the Query,
		''' matching WhereClauseReset.
		''' </summary>
		Public Sub AggregateClauseReset()

		_TournamentID_W = Nothing
		_Round_W = Nothing
		_Point_W = Nothing
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		Private _entity As BusinessEntity
		Private _tearOff As TearOffAggregateParameter

		Public Class TearOffAggregateParameter

			Public Sub New(ByVal clause As AggregateClause)
				Me._clause = clause
			End Sub
		
	
		''' <summary>
		''' Like the where tear-off, each read registers another aggregate parameter with the
		''' entity's Query.
		''' </summary>
		Public ReadOnly Property TournamentID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.TournamentID, Parameters.TournamentID)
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

		Public ReadOnly Property Point() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Point, Parameters.Point)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			Private _clause as AggregateClause
		End Class
	End Class

	
End Class
